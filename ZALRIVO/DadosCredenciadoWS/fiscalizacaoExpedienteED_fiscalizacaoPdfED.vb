' Four data classes carry values to and from XML through XmlSerializer. Each maps to a schema type
' in one shared XML namespace, and its unqualified child elements are written in a fixed Order.
' Every property is a field-backed accessor whose setter stores the value and then raises
' PropertyChanged, so listeners see each assignment. Each Integer or SByte value has a companion
' Boolean Specified flag, which is kept out of the XML and decides whether the value element is
' written, so callers must set the flag along with the value. All four classes carry a sessionED
' under dadosSessao.
Option Strict On
Option Explicit On


Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the instance, XmlType binds the class to the
    ''' schema type of the same name in the service namespace, and DebuggerStepThrough makes the
    ''' debugger step over these trivial accessors instead of stopping in them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class motivoDevolExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed values get no Specified flag: XmlSerializer leaves out the element when
        ''' the field is Nothing, and the field stays Nothing when the element is absent on reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntMotDevolExpedienteField As Integer
        
        ''' <summary>
        ''' Starts as False, so a new instance writes no nroIntMotDevolExpediente element even after
        ''' the number is set. Setting the number to 7 alone emits nothing for it. The element
        ''' holding 7 appears only once this flag is also True.
        ''' </summary>
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The setter makes no comparison with the old value, so the event fires on every
                ' assignment, even when the same session object is assigned again.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                ' Fires once for the description; an empty string is still written as an empty
                ' element, while Nothing leaves the element out.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                ' Assigning the number leaves nroIntMotDevolExpedienteSpecified untouched, so the
                ' two must be set together when building a request. When XML is read, both are
                ' filled in by the serializer.
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                ' XmlSerializer checks this flag before writing the matching element and sets it
                ' True when that element is found on reading. XmlIgnore keeps the flag itself out
                ' of the XML.
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event stays empty until a handler subscribes; until then RaiseEvent does nothing, so
        ''' the setters work the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs carrying the property name is built for each call.
            ' The name must match the property exactly for bound listeners to refresh the right
            ' value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fiscalizacaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The nested expedienteED object is written as a child element in position 1, with its own
        ''' members inside it. Nothing omits the whole child element.
        ''' </summary>
        Private expedienteEDField As expedienteED
        
        ''' <summary>
        ''' The three numeric identifiers in this class each have their own flag. With only
        ''' nroIntFiscalizacaoSpecified True, only the nroIntFiscalizacao element is written, and
        ''' the other two numbers are dropped even if non-zero.
        ''' </summary>
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizExpedienteField As Integer
        
        Private nroIntFiscalizExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                ' Because an unset Integer reads as 0, this property alone cannot tell a missing
                ' element from a real 0. nroIntExpedienteSpecified tells the two apart.
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                ' A PropertyChanged notice also fires for the flag, so listeners can track when a
                ' value starts or stops being sent.
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntFiscalizExpediente() As Integer
            Get
                Return Me.nroIntFiscalizExpedienteField
            End Get
            Set
                ' Position 3 in the element sequence. The Order numbers fix where each element
                ' sits in the XML; if some serialized members have Order and others don't,
                ' XmlSerializer rejects the type.
                Me.nroIntFiscalizExpedienteField = value
                Me.RaisePropertyChanged("nroIntFiscalizExpediente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' Each class declares its own event and raise method, because the four classes share no
        ''' base type beyond Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fiscalizacaoPdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Strings carry no Specified flag; Nothing omits the element, while an empty string writes
        ''' an empty one.
        ''' </summary>
        Private arquivoPdfWField As String
        
        Private caminhoArquivoField As String
        
        ''' <summary>
        ''' Here the session sits at position 2, after the two file strings, so its place in the XML
        ''' differs from the other classes, where it comes first or second.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nomeArquivoField As String
        
        Private nroIntFiscPdfField As Integer
        
        Private nroIntFiscPdfFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte maps to the schema byte type, so only values from -128 to 127 fit. Incoming XML
        ''' with a number outside that range makes deserialization fail.
        ''' </summary>
        Private tpRelatorioField As SByte
        
        Private tpRelatorioFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscPdf() As Integer
            Get
                Return Me.nroIntFiscPdfField
            End Get
            Set
                ' Like every numeric setter here, this assigns the value and notifies but leaves
                ' nroIntFiscPdfSpecified as it was.
                Me.nroIntFiscPdfField = value
                Me.RaisePropertyChanged("nroIntFiscPdf")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpRelatorio() As SByte
            Get
                Return Me.tpRelatorioField
            End Get
            Set
                ' tpRelatorio is written at position 6, the last element of this type, and only
                ' when tpRelatorioSpecified is True.
                Me.tpRelatorioField = value
                Me.RaisePropertyChanged("tpRelatorio")
            End Set
        End Property
        
        '''<remarks/>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the same notification path as in the other classes; handlers run on the
            ' caller's thread in subscription order, during the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class grupoFiscalizadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codServico is written before the session at position 0, and only when
        ''' codServicoSpecified is True.
        ''' </summary>
        Private codServicoField As Integer
        
        Private codServicoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The array is written as repeated sibling itensFiscalizados elements with no wrapper
        ''' element. IsNullable means a Nothing entry is written as an element marked nil rather
        ''' than skipped, and a Nothing array writes no elements. Reading three such elements yields
        ''' a three-item array.
        ''' </summary>
        Private itensFiscalizadosField() As itemFiscalizadoED
        
        Private nomeGrupoFiscalizadoField As String
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("itensFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property itensFiscalizados() As itemFiscalizadoED()
            Get
                Return Me.itensFiscalizadosField
            End Get
            Set
                ' The setter stores the caller's array reference itself. Later changes to its
                ' entries are therefore visible here without raising PropertyChanged; only
                ' replacing the whole array notifies.
                Me.itensFiscalizadosField = value
                Me.RaisePropertyChanged("itensFiscalizados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeGrupoFiscalizado() As String
            Get
                ' nomeGrupoFiscalizado is written at position 3, between the items and the numeric
                ' identifiers.
                Return Me.nomeGrupoFiscalizadoField
            End Get
            Set
                Me.nomeGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nomeGrupoFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                ' Setting the group number does not mark it for output;
                ' nroIntGrupoFiscalizadoSpecified must also be True for the element to appear.
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                ' This flag is only for the group number; the fiscalizacao number and codServico
                ' each keep their own independent flag.
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing stops a property name from being passed that matches no property, so
            ' renaming a property means updating its string here too.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
