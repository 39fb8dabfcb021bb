' Holds the client side of a SOAP history service: XML-serializable data types, message wrappers
' and a channel-based client. A caller invokes consulta with a number or lista with a filter
' object. The client wraps the argument in a request message, sends it through the WCF channel and
' unwraps the return member of the reply. The data types raise PropertyChanged from every setter,
' and the value-typed members cep, numero, codMunicipio and codRenavam travel only when their
' paired Specified flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SngHistoricoWS
    
    ''' <summary>
    ''' Address data written as XML in the service namespace. Its seven elements appear in the Order
    ''' given on each property, and the two numeric ones are optional through Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.example/")>  _
    Public Class enderecoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private bairroField As String
        
        Private cepField As Long
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention: cep is written only when this is True,
        ''' and reading a reply sets it to True when a cep element is present. Example: assigning
        ''' cep = 12345 while leaving this False sends no cep element at all.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        Private complementoField As String
        
        Private logradouroField As String
        
        Private municipioField As String
        
        Private numeroField As Integer
        
        ''' <summary>
        ''' Same convention for numero, so a value of 0 is sent only if numeroSpecified is True, and
        ''' it stays distinct from an absent number.
        ''' </summary>
        Private numeroFieldSpecified As Boolean
        
        Private ufField As String
        
        ''' <summary>
        ''' Unqualified form writes the child element with no namespace, even though the type sits
        ''' in the service namespace. Once one member has an Order, the XmlSerializer requires every
        ''' serialized member of the class to carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                ' Raised on every assignment, including one that stores the same value again, so
                ' listeners may see repeated notifications.
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As Long
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML itself; it only decides whether cep is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the property name as a plain string, so a renamed property must have
        ''' its RaisePropertyChanged argument renamed too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, RaiseEvent does nothing, so setters work before anyone
            ' subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Two integers sent wherever an appED-derived object carries a propLista. Lacking Specified
    ''' flags, both are always written, as 0 when never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.example/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private inicioField As Integer
        
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Abstract base for the service's entity types. The XmlInclude attributes let the serializer
    ''' recognise municipioED and historicoContratoED where an appED is expected, writing an
    ''' xsi:type marker to name the concrete type. A further derived type needs its own XmlInclude
    ''' here before the serializer accepts it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(municipioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(historicoContratoED)),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.example/")>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default, and the XmlSerializer then omits the propLista element rather than
        ''' sending an empty one.
        ''' </summary>
        Private propListaField As propLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived setters, such as those in municipioED, raise the same event with
        ''' the derived object as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Municipality record. The inherited propLista element is written before these four, and the
    ''' two codes are optional through their Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.example/")>  _
    Public Class municipioED
        Inherits appED
        
        Private codMunicipioField As Long
        
        ''' <summary>
        ''' codMunicipio is written only while this is True; reading a reply that contains the
        ''' element sets it to True.
        ''' </summary>
        Private codMunicipioFieldSpecified As Boolean
        
        Private codRenavamField As Long
        
        ''' <summary>
        ''' Same rule for codRenavam, so an unset code and a code of 0 can be told apart by this
        ''' flag.
        ''' </summary>
        Private codRenavamFieldSpecified As Boolean
        
        Private nomeMunicipioField As String
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunicipio() As Long
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codRenavam() As Long
            Get
                Return Me.codRenavamField
            End Get
            Set
                Me.codRenavamField = value
                Me.RaisePropertyChanged("codRenavam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRenavamSpecified() As Boolean
            Get
                Return Me.codRenavamFieldSpecified
            End Get
            Set
                Me.codRenavamFieldSpecified = value
                Me.RaisePropertyChanged("codRenavamSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper for consulta. IsWrapped places nroIntHistorico inside a consulta element in
    ''' the service namespace, and the field itself is unqualified.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://remote.sng.example/", IsWrapped:=true)>  _
    Public Class consulta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntHistorico As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor; the client method below sets the field directly instead.
        ''' </summary>
        Public Sub New(ByVal nroIntHistorico As Long)
            MyBase.New
            Me.nroIntHistorico = nroIntHistorico
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://remote.sng.example/", IsWrapped:=true)>  _
    Public Class consultaResponse
        
        ''' <summary>
        ''' Stays Nothing when the consultaResponse element in the reply has no return child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoContratoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As historicoContratoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.sng.example/", IsWrapped:=true)>  _
    Public Class lista
        
        ''' <summary>
        ''' The filter object is sent as the historicoPesqED element inside the lista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public historicoPesqED As historicoContratoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal historicoPesqED As historicoContratoED)
            MyBase.New
            Me.historicoPesqED = historicoPesqED
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.sng.example/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Giving the array an element name makes each item a repeated return element directly
        ''' inside listaResponse, with no enclosing array element. Three results arrive as three
        ''' sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sng.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As historicoContratoED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As historicoContratoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the name that a configuration endpoint's contract setting must match
    ''' for the client constructors that read configuration. ServiceKnownType on each operation
    ''' brings appED into that operation's serializer, and through appED's XmlInclude list the
    ''' derived types too.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://remote.sng.example/", ConfigurationName:="SngHistoricoWS.HistoricoContratoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface HistoricoContratoSoap
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As DRALAVO.SngHistoricoWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngHistoricoWS.consultaResponse
        
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As DRALAVO.SngHistoricoWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngHistoricoWS.listaResponse
    End Interface
    
    ''' <summary>
    ''' Typed proxy: ClientBase creates and owns the channel, the explicit interface methods forward
    ''' to it, and the public overloads build and unwrap the message objects. Each instance holds a
    ''' communication channel that lives until the client is closed or aborted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class HistoricoContratoSoapClient
        Inherits System.ServiceModel.ClientBase(Of DRALAVO.SngHistoricoWS.HistoricoContratoSoap)
        Implements DRALAVO.SngHistoricoWS.HistoricoContratoSoap
        
        ''' <summary>
        ''' Reads the endpoint from application configuration by matching the contract
        ''' ConfigurationName. ClientBase throws here when configuration does not offer exactly one
        ''' matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration endpoint but replaces its address with remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint from the given binding and address without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation under a separate name, hidden from normal
        ''' IntelliSense. It passes the wrapped request straight to the ClientBase channel, which
        ''' performs the SOAP call and returns the deserialized reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SngHistoricoWS_HistoricoContratoSoap_consulta(ByVal request As DRALAVO.SngHistoricoWS.consulta) As DRALAVO.SngHistoricoWS.consultaResponse Implements DRALAVO.SngHistoricoWS.HistoricoContratoSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Wraps the number, sends it and returns the record from the reply. Example: consulta(42)
        ''' sends a consulta element containing nroIntHistorico 42 and returns the
        ''' historicoContratoED from the return element, or Nothing if the reply had none.
        ''' Communication errors and SOAP faults surface as exceptions from this call.
        ''' </summary>
        Public Function consulta(ByVal nroIntHistorico As Long) As DRALAVO.SngHistoricoWS.historicoContratoED
            Dim inValue As DRALAVO.SngHistoricoWS.consulta = New DRALAVO.SngHistoricoWS.consulta()
            inValue.nroIntHistorico = nroIntHistorico
            ' The cast routes the call through the interface so it lands on the explicit
            ' implementation above. This method's own name takes a Long, not a message object.
            Dim retVal As DRALAVO.SngHistoricoWS.consultaResponse = CType(Me,DRALAVO.SngHistoricoWS.HistoricoContratoSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SngHistoricoWS_HistoricoContratoSoap_lista(ByVal request As DRALAVO.SngHistoricoWS.lista) As DRALAVO.SngHistoricoWS.listaResponse Implements DRALAVO.SngHistoricoWS.HistoricoContratoSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends the given object as the search filter and returns the matching records as an array
        ''' built from the repeated return elements.
        ''' </summary>
        Public Function lista(ByVal historicoPesqED As DRALAVO.SngHistoricoWS.historicoContratoED) As DRALAVO.SngHistoricoWS.historicoContratoED()
            Dim inValue As DRALAVO.SngHistoricoWS.lista = New DRALAVO.SngHistoricoWS.lista()
            inValue.historicoPesqED = historicoPesqED
            ' Same interface cast as in consulta, here reaching the explicit lista implementation.
            Dim retVal As DRALAVO.SngHistoricoWS.listaResponse = CType(Me,DRALAVO.SngHistoricoWS.HistoricoContratoSoap).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
