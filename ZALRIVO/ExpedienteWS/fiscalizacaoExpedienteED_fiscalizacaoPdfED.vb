' Defines three XML-serializable classes in the ExpedienteWS namespace that carry records between
' a client and a web service. fiscalizacaoExpedienteED links session data and an expedienteED to
' three integer keys. fiscalizacaoPdfED describes one PDF entry. grupoFiscalizadoED holds a named
' group and its array of itemFiscalizadoED. Every property keeps its value in a private field, and
' the setter stores the value before raising PropertyChanged with the property's name.
' XmlSerializer writes the elements in each property's fixed Order, and it writes a numeric value
' only when that value's paired Specified flag is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ExpedienteWS
    
    ''' <summary>
    ''' fiscalizacaoExpedienteED is placed in the service's XML namespace by XmlType. Each
    ''' Unqualified child element is written without a namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.procergs.com/")>  _
    Public Class fiscalizacaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private expedienteEDField As expedienteED
        
        Private nroIntExpedienteField As Integer
        
        ''' <summary>
        ''' Each Boolean field ending in FieldSpecified belongs to the integer above it.
        ''' XmlSerializer reads the public XSpecified property to decide whether to write X. It sets
        ''' that property to True when it reads X from incoming XML.
        ''' </summary>
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizExpedienteField As Integer
        
        Private nroIntFiscalizExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 4 fix the element sequence. XmlSerializer requires every serialized
        ''' member to have an Order once any member has one, so a new property needs its own Order.
        ''' Renumbering changes the XML layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event is raised after the field is stored, so a handler that reads
                ' dadosSessao sees the new value. It fires on every assignment, even one that
                ' repeats the current value. With no listeners, RaiseEvent does nothing.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property expedienteED() As expedienteED
            Get
                Return Me.expedienteEDField
            End Get
            Set
                Me.expedienteEDField = value
                Me.RaisePropertyChanged("expedienteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                ' An Integer can't be Nothing, so an unset nroIntExpediente reads 0. Setting it
                ' alone doesn't put it in the XML. For example, nroIntExpediente = 42 with
                ' nroIntExpedienteSpecified still False sends no element at all.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only switches nroIntExpediente on or
        ''' off. The flag raises its own PropertyChanged, so a listener sees two notifications when
        ''' both the value and the flag are set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntFiscalizExpediente() As Integer
            Get
                Return Me.nroIntFiscalizExpedienteField
            End Get
            Set
                Me.nroIntFiscalizExpedienteField = value
                Me.RaisePropertyChanged("nroIntFiscalizExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizExpedienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here through INotifyPropertyChanged. The PropertyName they receive is
        ''' exactly the string passed by each setter, including the names ending in Specified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications for its own properties. The name is
        ''' passed through unchecked, so a misspelled string reaches listeners as written.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' fiscalizacaoPdfED carries three string fields, session data and three optional numbers. The
    ''' string and sessionED properties have no Specified flag, because a Nothing reference is
    ''' simply left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.procergs.com/")>  _
    Public Class fiscalizacaoPdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arquivoPdfW is stored and returned exactly as given, with no length check or conversion
        ''' in this class.
        ''' </summary>
        Private arquivoPdfWField As String
        
        Private caminhoArquivoField As String
        
        Private dadosSessaoField As sessionED
        
        Private nomeArquivoField As String
        
        Private nroIntFiscPdfField As Integer
        
        Private nroIntFiscPdfFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpRelatorio is an SByte, so only -128 to 127 fit, and XmlSerializer writes it as an XML
        ''' byte. Option Strict Off lets an Integer be assigned to it without a cast. An
        ''' out-of-range value such as 200 then fails at run time with an OverflowException while
        ''' integer checks are on.
        ''' </summary>
        Private tpRelatorioField As SByte
        
        Private tpRelatorioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order here runs from 0 at arquivoPdfW to 6 at tpRelatorio. Inserting a member between
        ''' them means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arquivoPdfW() As String
            Get
                Return Me.arquivoPdfWField
            End Get
            Set
                Me.arquivoPdfWField = value
                Me.RaisePropertyChanged("arquivoPdfW")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The sessionED object is held by reference, not copied. Changes made to it later
                ' show up here without any PropertyChanged from this class.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscPdf() As Integer
            Get
                Return Me.nroIntFiscPdfField
            End Get
            Set
                Me.nroIntFiscPdfField = value
                Me.RaisePropertyChanged("nroIntFiscPdf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscPdfSpecified() As Boolean
            Get
                Return Me.nroIntFiscPdfFieldSpecified
            End Get
            Set
                Me.nroIntFiscPdfFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscPdfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpRelatorio reads 0 when unset and, like the integers, is written only when
        ''' tpRelatorioSpecified is True. After reading XML that lacks the element, it stays 0 with
        ''' the flag False, so code can tell an absent value from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpRelatorio() As SByte
            Get
                Return Me.tpRelatorioField
            End Get
            Set
                Me.tpRelatorioField = value
                Me.RaisePropertyChanged("tpRelatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRelatorioSpecified() As Boolean
            Get
                Return Me.tpRelatorioFieldSpecified
            End Get
            Set
                Me.tpRelatorioFieldSpecified = value
                ' The flag's notification carries the Specified name, not tpRelatorio. A listener
                ' watching only tpRelatorio misses a change that just switches the element on or
                ' off.
                Me.RaisePropertyChanged("tpRelatorioSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' grupoFiscalizadoED holds one group: a service code, a name, the group and fiscalization
    ''' keys, and the array of itemFiscalizadoED belonging to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://expediente.caf.procergs.com/")>  _
    Public Class grupoFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codServicoField As Integer
        
        Private codServicoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The getter hands back this same array, so changing an element through it changes this
        ''' object's contents without raising PropertyChanged.
        ''' </summary>
        Private itensFiscalizadosField() As itemFiscalizadoED
        
        Private nomeGrupoFiscalizadoField As String
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codServico() As Integer
            Get
                Return Me.codServicoField
            End Get
            Set
                Me.codServicoField = value
                Me.RaisePropertyChanged("codServico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServicoSpecified() As Boolean
            Get
                Return Me.codServicoFieldSpecified
            End Get
            Set
                Me.codServicoFieldSpecified = value
                Me.RaisePropertyChanged("codServicoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement sits on an array, the items are written as repeated itensFiscalizados
        ''' elements with no wrapper element. IsNullable True writes a Nothing entry as an element
        ''' marked xsi:nil. A Nothing array produces no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property itensFiscalizados() As itemFiscalizadoED()
            Get
                Return Me.itensFiscalizadosField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; resizing or editing
                ' entries in place does not.
                Me.itensFiscalizadosField = value
                Me.RaisePropertyChanged("itensFiscalizados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntGrupoFiscalizado comes last, at Order 5, so in the XML the group key follows
        ''' nomeGrupoFiscalizado and the parent fiscalization key.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class keeps its own event. A listener on a grupoFiscalizadoED therefore hears
        ''' nothing when an itemFiscalizadoED inside the array or the referenced sessionED changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
