' Data carriers for a fiscalization web service: each class holds the values of one XML message
' element and exposes them as properties that System.Xml.Serialization maps to unqualified child
' elements in a fixed Order. Every setter stores its value and then raises PropertyChanged with
' the property's name, so bound views see each assignment. Each Integer or SByte value has a
' Boolean Specified partner that the serializer reads to decide whether that element is written,
' and sets when it reads the element back. Each class carries a sessionED in dadosSessao, and
' grupoFiscalizadoED also nests an array of itemFiscalizadoED.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' XmlType places this type in the service's schema namespace, while the Unqualified form on
    ''' each property leaves the child elements without a namespace. A property added here needs its
    ''' own Order value, since XmlSerializer rejects a type where only some serialized members are
    ''' ordered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class fiscalizacaoPdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other String and object fields, Nothing here makes the serializer leave the
        ''' element out entirely instead of writing an empty one.
        ''' </summary>
        Private arquivoPdfWField As String
        
        Private caminhoArquivoField As String
        
        Private dadosSessaoField As sessionED
        
        Private nomeArquivoField As String
        
        ''' <summary>
        ''' An Integer starts at 0, so the value alone cannot tell "never set" from a real zero; the
        ''' Specified field below makes that distinction for the serializer.
        ''' </summary>
        Private nroIntFiscPdfField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance sends no nroIntFiscPdf element until this flag is set
        ''' True, whatever the number holds.
        ''' </summary>
        Private nroIntFiscPdfFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127; with Option Strict Off a wider Integer assigned to
        ''' tpRelatorio compiles, but a value outside that range throws OverflowException at run
        ''' time.
        ''' </summary>
        Private tpRelatorioField As SByte
        
        Private tpRelatorioFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arquivoPdfW() As String
            Get
                Return Me.arquivoPdfWField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads the
                ' property back sees the new value.
                Me.arquivoPdfWField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("arquivoPdfW")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property caminhoArquivo() As String
            Get
                Return Me.caminhoArquivoField
            End Get
            Set
                Me.caminhoArquivoField = value
                Me.RaisePropertyChanged("caminhoArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscPdf() As Integer
            Get
                Return Me.nroIntFiscPdfField
            End Get
            Set
                ' Assigning the number leaves nroIntFiscPdfSpecified untouched; callers must also
                ' set that flag True, or the value is silently dropped when the object is
                ' serialized.
                Me.nroIntFiscPdfField = value
                Me.RaisePropertyChanged("nroIntFiscPdf")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; the serializer finds it by the
        ''' "Specified" name suffix, writes nroIntFiscPdf only while it is True, and sets it True
        ''' when the element is present on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscPdfSpecified() As Boolean
            Get
                Return Me.nroIntFiscPdfFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under its own name, not under
                ' nroIntFiscPdf.
                Me.nroIntFiscPdfFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscPdfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' Same rule as nroIntFiscPdf: set nroIntFiscalizacaoSpecified True as well, or a
                ' nonzero value such as 42 still goes out with no element.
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
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpRelatorio() As SByte
            Get
                Return Me.tpRelatorioField
            End Get
            Set
                ' Order 6 makes this the last child element; for example, with tpRelatorio = 3 and
                ' tpRelatorioSpecified = True it is written after nroIntFiscalizacao.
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
                Me.RaisePropertyChanged("tpRelatorioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is bound to INotifyPropertyChanged through Implements, so code holding only
        ''' the interface receives it; VB's RaiseEvent does nothing when no handler is attached, so
        ''' the raise needs no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications too; the name passed must match a
        ''' property name exactly, or a bound view refreshes nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Links one fiscalization to one expediente: session data first, then a nested expedienteED,
    ''' then three numeric keys, each guarded by its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class fiscalizacaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds a nested object that serializes as a child element with its own children; Nothing
        ''' omits that whole element.
        ''' </summary>
        Private expedienteEDField As expedienteED
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizExpedienteField As Integer
        
        Private nroIntFiscalizExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property expedienteED() As expedienteED
            Get
                Return Me.expedienteEDField
            End Get
            Set
                ' Only the reference is stored, so changes made later inside the nested object
                ' show through this property but raise no PropertyChanged on this object; the
                ' event fires only when the reference is reassigned.
                Me.expedienteEDField = value
                Me.RaisePropertyChanged("expedienteED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                ' Pair with nroIntExpedienteSpecified = True, or this key is not sent.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' nroIntFiscalizExpediente and nroIntFiscalizacao are separate Integer keys with similar
        ''' names; each has its own Specified flag, and setting one flag does not cover the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                ' As in the other classes, the Specified flag below must be set True too, or the
                ' value is not sent.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as fiscalizacaoPdfED.RaisePropertyChanged; each class declares its own
            ' copy because they share no base class beyond Object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single text observation: session data, a descricao string, an integer key, seqAtu and an
    ''' SByte tpSituacao, with the three value-type members guarded by Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class obsEncaminhamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Zero is a legal stored value; only nroIntObsEncaminhamentoFieldSpecified decides whether
        ''' it is sent.
        ''' </summary>
        Private nroIntObsEncaminhamentoField As Integer
        
        Private nroIntObsEncaminhamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu follows the same Specified rule; left unflagged it is omitted on output, and on
        ''' input it stays 0 with the flag False when the element is absent.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SByte range limit as tpRelatorio: -128 to 127, with OverflowException when a wider
        ''' value outside that range is assigned.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntObsEncaminhamento() As Integer
            Get
                Return Me.nroIntObsEncaminhamentoField
            End Get
            Set
                Me.nroIntObsEncaminhamentoField = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObsEncaminhamentoSpecified() As Boolean
            Get
                Return Me.nroIntObsEncaminhamentoFieldSpecified
            End Get
            Set
                Me.nroIntObsEncaminhamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObsEncaminhamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao is written only while tpSituacaoSpecified is True.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field changes, like every setter in this file.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named group of fiscalized items: codServico leads the sequence here rather than
    ''' dadosSessao, and the items travel as a repeated child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class grupoFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0 puts codServico first, so moving dadosSessao ahead of it would require
        ''' renumbering every Order in this class.
        ''' </summary>
        Private codServicoField As Integer
        
        Private codServicoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds the array reference itself; Nothing and an empty array both yield no
        ''' itensFiscalizados elements on output.
        ''' </summary>
        Private itensFiscalizadosField() As itemFiscalizadoED
        
        Private nomeGrupoFiscalizadoField As String
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Because XmlElement rather than XmlArray is used, each array entry becomes its own
        ''' itensFiscalizados element directly under the group, with no wrapper. IsNullable writes a
        ''' Nothing entry as an element marked xsi:nil, which keeps positions: a three-item array
        ''' whose middle entry is Nothing gives three elements, the second with xsi:nil="true".
        ''' </summary>
        <System.Xml.Serialization.XmlElement("itensFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property itensFiscalizados() As itemFiscalizadoED()
            Get
                Return Me.itensFiscalizadosField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; assigning
                ' itensFiscalizados(0) in place changes the shared array without any notification.
                Me.itensFiscalizadosField = value
                Me.RaisePropertyChanged("itensFiscalizados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                ' Nothing omits this element; an assigned name is written as text.
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
                ' Set True alongside nroIntFiscalizacao, or the group goes out without its
                ' fiscalization key.
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                ' nroIntGrupoFiscalizado is the group's own key, sent only while
                ' nroIntGrupoFiscalizadoSpecified is True.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each setter passes its exact property name, so a bound view refreshes only the
            ' property that changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
