Option Strict On
Option Explicit On

Namespace ProfissionalWS

''' <summary>
''' Carries the single argument of the credenciado-profissional penalty query as an XmlSerializer
''' type in the service namespace, and every write to arg0 notifies any PropertyChanged subscribers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.caf.example/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class listaPenalidadesCredenciadoProfissional
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for arg0, which stays Nothing until the property is assigned.
    ''' </summary>
    Private arg0Field As credenciadoProfissionalED
    
    ''' <summary>
    ''' Order:=0 puts this element first in the serialized sequence, and Unqualified writes it as a
    ''' plain arg0 element without the service namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As credenciadoProfissionalED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' The event fires on every assignment, even when the value is unchanged.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' With no listeners attached, RaiseEvent does nothing, so setting arg0 then costs only the
    ''' assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this instance and the name is passed through unchecked, so callers must
        ' pass the exact property name for listeners to match it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped places arg0 inside a listaPenalidadesCredenciado element in the service namespace, and
''' that wrapper name and namespace must match what the service expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaPenalidadesCredenciado", WrapperNamespace:="http://profissional.caf.example/", IsWrapped:=true)>  _
Public Class listaPenalidadesCredenciadoRequest
    
    ''' <summary>
    ''' The namespace here applies to the wrapper, while Unqualified writes arg0 itself without one,
    ''' so changing either attribute changes the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.caf.example/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As credenciadoED
    
    ''' <summary>
    ''' Leaves arg0 as Nothing for later assignment, which is how the client method below fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets arg0 in one step as an alternative to the parameterless form.
    ''' </summary>
    Public Sub New(ByVal arg0 As credenciadoED)
        MyBase.New
        Me.arg0 = arg0
    End Sub
End Class

''' <summary>
''' Reply message: the body is read from inside the listaPenalidadesCredenciadoResponse wrapper, and
''' its return elements fill the array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaPenalidadesCredenciadoResponse", WrapperNamespace:="http://profissional.caf.example/", IsWrapped:=true)>  _
Public Class listaPenalidadesCredenciadoResponse
    
    ''' <summary>
    ''' The array maps to repeated unqualified return elements with no enclosing list element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.caf.example/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As profissionalED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given, so later changes to the caller's array show through
    ''' this field.
    ''' </summary>
    Public Sub New(ByVal [return]() As profissionalED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' Request for the profissional variant. It has the same shape as the credenciado request, but it
''' is wrapped in listaPenalidadesCredenciadoProfissional and carries a credenciadoProfissionalED.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaPenalidadesCredenciadoProfissional", WrapperNamespace:="http://profissional.caf.example/", IsWrapped:=true)>  _
Public Class listaPenalidadesCredenciadoProfissionalRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.caf.example/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As credenciadoProfissionalED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal arg0 As credenciadoProfissionalED)
        MyBase.New
        Me.arg0 = arg0
    End Sub
End Class

''' <summary>
''' Reply for the profissional variant, whose return elements deserialize to the same profissionalED
''' array type as the other reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="listaPenalidadesCredenciadoProfissionalResponse", WrapperNamespace:="http://profissional.caf.example/", IsWrapped:=true)>  _
Public Class listaPenalidadesCredenciadoProfissionalResponse
    
    ''' <summary>
    ''' Same mapping as the credenciado reply: repeated unqualified return elements with no
    ''' enclosing list element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.caf.example/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As profissionalED
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal [return]() As profissionalED)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' The channel opens on first use. After a communication fault the client is Faulted and must be
''' aborted and replaced, not reused.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class ProfissionalRNImplClient
    Inherits System.ServiceModel.ClientBase(Of ProfissionalRNImpl)
    Implements ProfissionalRNImpl
    
    ''' <summary>
    ''' This constructor reads the endpoint from application configuration, which must define
    ''' exactly one endpoint for ProfissionalRNImpl.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configuration endpoint by name, so several endpoints for this contract can
    ''' coexist in configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Binding and behaviors come from the named configuration entry, but this string replaces its
    ''' address and must be a valid absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Works like the string overload, but the EndpointAddress can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This overload needs no configuration entry.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This is an explicit interface implementation hidden from IntelliSense, so callers use the
    ''' plain overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProfissionalWS_ProfissionalRNImpl_listaPenalidadesCredenciado(ByVal request As listaPenalidadesCredenciadoRequest) As listaPenalidadesCredenciadoResponse Implements ProfissionalRNImpl.listaPenalidadesCredenciado
        ' Accessing Channel creates and opens the proxy on first use; the request goes out as
        ' given and the reply comes back deserialized into the response type.
        Return MyBase.Channel.listaPenalidadesCredenciado(request)
    End Function
    
    ''' <summary>
    ''' Wraps arg0 in a request message, sends it through the hidden interface member and unwraps
    ''' the returned array, so callers handle only data types.
    ''' </summary>
    Public Function listaPenalidadesCredenciado(ByVal arg0 As credenciadoED) As profissionalED()
        Dim inValue As listaPenalidadesCredenciadoRequest = New listaPenalidadesCredenciadoRequest()
        inValue.arg0 = arg0
        ' The cast sends the call through the interface to the function above. A direct call by
        ' this name would resolve to this overload again.
        Dim retVal As listaPenalidadesCredenciadoResponse = CType(Me,ProfissionalRNImpl).listaPenalidadesCredenciado(inValue)
        ' This is Nothing, not an empty array, when the reply contains no return elements, so
        ' check it before iterating. A service fault raises an exception instead of returning.
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Hidden interface implementation for the profissional operation, the counterpart of the
    ''' credenciado one above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ProfissionalWS_ProfissionalRNImpl_listaPenalidadesCredenciadoProfissional(ByVal request As listaPenalidadesCredenciadoProfissionalRequest) As listaPenalidadesCredenciadoProfissionalResponse Implements ProfissionalRNImpl.listaPenalidadesCredenciadoProfissional
        ' Forwards to the same channel as its sibling, so the fault and channel-state rules of the
        ' class apply here too.
        Return MyBase.Channel.listaPenalidadesCredenciadoProfissional(request)
    End Function
    
    ''' <summary>
    ''' Follows the same wrap, dispatch and unwrap pattern as listaPenalidadesCredenciado, using the
    ''' profissional message types.
    ''' </summary>
    Public Function listaPenalidadesCredenciadoProfissional(ByVal arg0 As credenciadoProfissionalED) As profissionalED()
        Dim inValue As listaPenalidadesCredenciadoProfissionalRequest = New listaPenalidadesCredenciadoProfissionalRequest()
        inValue.arg0 = arg0
        ' Goes through the interface for the same reason as in the credenciado method.
        Dim retVal As listaPenalidadesCredenciadoProfissionalResponse = CType(Me,ProfissionalRNImpl).listaPenalidadesCredenciadoProfissional(inValue)
        ' As with the credenciado method, this can be Nothing when the reply holds no return
        ' elements.
        Return retVal.[return]
    End Function
End Class

End Namespace
