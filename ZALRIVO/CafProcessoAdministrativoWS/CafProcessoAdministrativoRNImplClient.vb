' Provides a WCF client for the CafProcessoAdministrativoRNImpl service contract, along with the
' wrapped SOAP message classes for several of its requests and replies. Each public operation
' packs its plain arguments into a new request object and sends it through the interface
' implementation to ClientBase's Channel. It then returns the return field of the reply. The
' message classes hold only public fields; their MessageContract attributes set the wrapper
' element name and namespace, and Order fixes the sequence of body elements. A client instance
' owns one channel, which opens on the first call, so whoever creates the client must close or
' abort it.
Option Strict On
Option Explicit On


Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' Reply message for pesquisaProcessoAdministrativo. IsWrapped puts the whole body inside one
    ''' pesquisaProcessoAdministrativoResponse element in the stated namespace, and the fields below
    ''' map to that element's children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoAdministrativoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcessoAdministrativoResponse
        
        ''' <summary>
        ''' XmlElement on an array names each item return, so items arrive as repeated return
        ''' elements directly under the wrapper, with no container element. For example, three
        ''' return elements deserialize to an array of length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying it, so later changes to that array
        ''' show through in this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for cancelaProcessoAdministrativo. Unlike the list replies it carries one object, and
    ''' because XmlElement gives no name here, the element takes the field's name, return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaProcessoAdministrativoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaProcessoAdministrativoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same layout as pesquisaProcessoAdministrativoResponse; the listaPorCredenciado
    ''' wrapper in the client below reads its return array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorCredenciadoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorCredenciadoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for listaAbertosPorCredenciado, wrapped in an element named after the operation
    ''' itself. arg0 is written before arg1 because of Order 0 and 1, and swapping those values
    ''' would change the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAbertosPorCredenciado", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAbertosPorCredenciadoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoCafED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor. The client below uses the parameterless one and assigns both
        ''' fields, so a Nothing argument from the caller stays Nothing in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoCafED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to listaAbertosPorCredenciado; repeated return elements become the
    ''' processoAdministrativoED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAbertosPorCredenciadoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAbertosPorCredenciadoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for encerraProcessoAdministrativo with a single Order 0 argument. Its reply
    ''' type is encerraProcessoAdministrativoResponse1 below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraProcessoAdministrativo", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class encerraProcessoAdministrativoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoAdministrativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-object reply for encerraProcessoAdministrativo; the client wrapper hands its return
    ''' field back to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraProcessoAdministrativoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class encerraProcessoAdministrativoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy. ClientBase supplies a channel typed to the CafProcessoAdministrativoRNImpl
    ''' contract, and each operation appears twice: once as the interface member taking the request
    ''' message, and once as a public method taking the plain arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CafProcessoAdministrativoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl)
        Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. ClientBase
        ''' throws if the configuration has no endpoint for the contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint section from configuration, which is needed when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses binding and behaviours from the named configuration but replaces the address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, except the address is an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for alteraProcessoAdministrativo, given a prefixed name and
        ''' hidden from normal IntelliSense listings. This frees the public operation name for the
        ''' plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_alteraProcessoAdministrativo(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.alteraProcessoAdministrativoRequest) As ZALRIVO.CafProcessoAdministrativoWS.alteraProcessoAdministrativoResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.alteraProcessoAdministrativo
            ' Sends the request over the channel and blocks until the reply arrives. Faults and
            ' communication errors reach the caller, because nothing here catches them.
            Return MyBase.Channel.alteraProcessoAdministrativo(request)
        End Function
        
        Public Function alteraProcessoAdministrativo(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            ' Builds a fresh request on each call, so calls on this client share no message state.
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.alteraProcessoAdministrativoRequest = New ZALRIVO.CafProcessoAdministrativoWS.alteraProcessoAdministrativoRequest()
            inValue.arg0 = arg0
            ' The cast to the interface is needed because the interface member is implemented
            ' under another name. Calling alteraProcessoAdministrativo on Me would bind to this
            ' method, which takes a processoAdministrativoED, and Option Strict rejects the
            ' request type.
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.alteraProcessoAdministrativoResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).alteraProcessoAdministrativo(inValue)
            ' Reads return without a null check, which assumes the channel always hands back a
            ' reply object.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for consultaSimples, renamed like the alteraProcessoAdministrativo one
        ''' so the public name stays free for the plain-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_consultaSimples(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.consultaSimplesRequest) As ZALRIVO.CafProcessoAdministrativoWS.consultaSimplesResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pack, send and unwrap sequence as alteraProcessoAdministrativo: one
        ''' processoAdministrativoED in and one out.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.consultaSimplesRequest = New ZALRIVO.CafProcessoAdministrativoWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.consultaSimplesResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_consulta(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.consultaRequest) As ZALRIVO.CafProcessoAdministrativoWS.consultaResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' consulta and consultaSimples take and return the same types. Only their request and
        ''' reply classes differ, and with them the operation name sent to the service.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.consultaRequest = New ZALRIVO.CafProcessoAdministrativoWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.consultaResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for inclui, renamed in the same way as the others.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_inclui(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.incluiRequest) As ZALRIVO.CafProcessoAdministrativoWS.incluiResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Returns the object deserialized from the reply, not arg0, so any values the service sets
        ''' appear only in the returned instance.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.incluiRequest = New ZALRIVO.CafProcessoAdministrativoWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.incluiResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This interface member keeps the plain name lista. VB accepts this because the public
        ''' overload below has a different parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.listaRequest) As ZALRIVO.CafProcessoAdministrativoWS.listaResponse Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's array unchanged. For example, a reply holding two return elements
        ''' yields a two-entry array.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED, ByVal arg1 As ZALRIVO.CafProcessoAdministrativoWS.propriedadesLista) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED()
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.listaRequest = New ZALRIVO.CafProcessoAdministrativoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.listaResponse = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Also keeps its plain name; it differs from the overload below by taking a single
        ''' pesquisaProcessoAdministrativoRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisaProcessoAdministrativo(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.pesquisaProcessoAdministrativoRequest) As ZALRIVO.CafProcessoAdministrativoWS.pesquisaProcessoAdministrativoResponse Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.pesquisaProcessoAdministrativo
            Return MyBase.Channel.pesquisaProcessoAdministrativo(request)
        End Function
        
        ''' <summary>
        ''' Sends the processoAdministrativoED as arg0 and the propriedadesLista as arg1, in that
        ''' order, then returns the array from pesquisaProcessoAdministrativoResponse.
        ''' </summary>
        Public Function pesquisaProcessoAdministrativo(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED, ByVal arg1 As ZALRIVO.CafProcessoAdministrativoWS.propriedadesLista) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED()
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.pesquisaProcessoAdministrativoRequest = New ZALRIVO.CafProcessoAdministrativoWS.pesquisaProcessoAdministrativoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.pesquisaProcessoAdministrativoResponse = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).pesquisaProcessoAdministrativo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for cancelaProcessoAdministrativo, renamed so the public overload can
        ''' take the argument directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_cancelaProcessoAdministrativo(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.cancelaProcessoAdministrativoRequest) As ZALRIVO.CafProcessoAdministrativoWS.cancelaProcessoAdministrativoResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.cancelaProcessoAdministrativo
            Return MyBase.Channel.cancelaProcessoAdministrativo(request)
        End Function
        
        ''' <summary>
        ''' The only operation here that takes a cancelamentoProcAdmED rather than a
        ''' processoAdministrativoED. The reply still carries a processoAdministrativoED, read from
        ''' cancelaProcessoAdministrativoResponse1 above.
        ''' </summary>
        Public Function cancelaProcessoAdministrativo(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.cancelamentoProcAdmED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.cancelaProcessoAdministrativoRequest = New ZALRIVO.CafProcessoAdministrativoWS.cancelaProcessoAdministrativoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.cancelaProcessoAdministrativoResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).cancelaProcessoAdministrativo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Keeps its plain name, like lista, because the overload below takes two arguments instead
        ''' of one request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPorCredenciado(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.listaPorCredenciadoRequest) As ZALRIVO.CafProcessoAdministrativoWS.listaPorCredenciadoResponse Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.listaPorCredenciado
            Return MyBase.Channel.listaPorCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Takes a credenciadoCafED as arg0 and returns the return array of
        ''' listaPorCredenciadoResponse.
        ''' </summary>
        Public Function listaPorCredenciado(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.credenciadoCafED, ByVal arg1 As ZALRIVO.CafProcessoAdministrativoWS.propriedadesLista) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED()
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.listaPorCredenciadoRequest = New ZALRIVO.CafProcessoAdministrativoWS.listaPorCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.listaPorCredenciadoResponse = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).listaPorCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the whole listaAbertosPorCredenciadoRequest message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaAbertosPorCredenciado(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.listaAbertosPorCredenciadoRequest) As ZALRIVO.CafProcessoAdministrativoWS.listaAbertosPorCredenciadoResponse Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.listaAbertosPorCredenciado
            Return MyBase.Channel.listaAbertosPorCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Trace: given a credenciadoCafED c and a propriedadesLista p, the request becomes a
        ''' listaAbertosPorCredenciado wrapper holding arg0 then arg1. A reply with one return
        ''' element gives back an array of length 1.
        ''' </summary>
        Public Function listaAbertosPorCredenciado(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.credenciadoCafED, ByVal arg1 As ZALRIVO.CafProcessoAdministrativoWS.propriedadesLista) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED()
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.listaAbertosPorCredenciadoRequest = New ZALRIVO.CafProcessoAdministrativoWS.listaAbertosPorCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.listaAbertosPorCredenciadoResponse = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).listaAbertosPorCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member for encerraProcessoAdministrativo, renamed like the other single-object
        ''' operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafProcessoAdministrativoWS_CafProcessoAdministrativoRNImpl_encerraProcessoAdministrativo(ByVal request As ZALRIVO.CafProcessoAdministrativoWS.encerraProcessoAdministrativoRequest) As ZALRIVO.CafProcessoAdministrativoWS.encerraProcessoAdministrativoResponse1 Implements ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl.encerraProcessoAdministrativo
            Return MyBase.Channel.encerraProcessoAdministrativo(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in an encerraProcessoAdministrativoRequest and returns the single
        ''' processoAdministrativoED from encerraProcessoAdministrativoResponse1.
        ''' </summary>
        Public Function encerraProcessoAdministrativo(ByVal arg0 As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED) As ZALRIVO.CafProcessoAdministrativoWS.processoAdministrativoED
            Dim inValue As ZALRIVO.CafProcessoAdministrativoWS.encerraProcessoAdministrativoRequest = New ZALRIVO.CafProcessoAdministrativoWS.encerraProcessoAdministrativoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.CafProcessoAdministrativoWS.encerraProcessoAdministrativoResponse1 = CType(Me,ZALRIVO.CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl).encerraProcessoAdministrativo(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
