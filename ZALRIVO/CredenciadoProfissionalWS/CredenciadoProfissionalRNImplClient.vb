Option Strict Off
Option Explicit On

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' IsWrapped makes the reply body one wrapper element with this name and namespace, holding the
    ''' body members as children, and these names must match what the service sends or the reply
    ''' cannot be read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoProfissionalResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaPesquisaCredenciadoProfissionalResponse
        
        ''' <summary>
        ''' XmlElement on an array without XmlArray means each item is read as a repeated sibling
        ''' element named return directly inside the wrapper, and Unqualified means those elements
        ''' carry no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoProfissionalED
        
        ''' <summary>
        ''' The parameterless constructor lets the response be created before its body is filled in
        ''' on read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As credenciadoProfissionalED)
            MyBase.New
            ' Only the array reference is stored and the caller's array is not copied, so later
            ' changes to it show here.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CredenciadoProfissionalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl)
        Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl
        
        ''' <summary>
        ''' The binding and the address come from the caller, and this constructor reads no endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides these message-contract overloads from IntelliSense unless
        ''' advanced members are shown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaSimples(ByVal request As ZALRIVO.CredenciadoProfissionalWS.consultaSimplesRequest) As ZALRIVO.CredenciadoProfissionalWS.consultaSimplesResponse1 Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.consultaSimples
            ' Channel sends the request over the binding and blocks until the reply arrives, and a
            ' service fault or communication failure comes back as an exception from this call.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProfissionaisAFiscalizar(ByVal request As ZALRIVO.CredenciadoProfissionalWS.listaProfissionaisAFiscalizarRequest) As ZALRIVO.CredenciadoProfissionalWS.listaProfissionaisAFiscalizarResponse Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.listaProfissionaisAFiscalizar
            ' Like the other forwarders, it passes the request unchanged and returns the service's
            ' reply message.
            Return MyBase.Channel.listaProfissionaisAFiscalizar(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consulta(ByVal request As ZALRIVO.CredenciadoProfissionalWS.consultaRequest) As ZALRIVO.CredenciadoProfissionalWS.consultaResponse1 Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.CredenciadoProfissionalWS.listaRequest) As ZALRIVO.CredenciadoProfissionalWS.listaResponse Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sListaCodCredenciadoProfissionalPorRegiao(ByVal request As ZALRIVO.CredenciadoProfissionalWS.sListaCodCredenciadoProfissionalPorRegiaoRequest) As ZALRIVO.CredenciadoProfissionalWS.sListaCodCredenciadoProfissionalPorRegiaoResponse Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.sListaCodCredenciadoProfissionalPorRegiao
            Return MyBase.Channel.sListaCodCredenciadoProfissionalPorRegiao(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPesquisaCredenciadoProfissional(ByVal request As ZALRIVO.CredenciadoProfissionalWS.listaPesquisaCredenciadoProfissionalRequest) As ZALRIVO.CredenciadoProfissionalWS.listaPesquisaCredenciadoProfissionalResponse Implements ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl.listaPesquisaCredenciadoProfissional
            Return MyBase.Channel.listaPesquisaCredenciadoProfissional(request)
        End Function
        
        ''' <summary>
        ''' This convenience overload wraps the two arguments in a request message, sends it, and
        ''' unwraps the returned array, so callers never handle the message types.
        ''' </summary>
        Public Function listaPesquisaCredenciadoProfissional(ByVal arg0 As ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED, ByVal arg1 As ZALRIVO.CredenciadoProfissionalWS.propriedadesLista) As ZALRIVO.CredenciadoProfissionalWS.credenciadoProfissionalED()
            Dim inValue As ZALRIVO.CredenciadoProfissionalWS.listaPesquisaCredenciadoProfissionalRequest = New ZALRIVO.CredenciadoProfissionalWS.listaPesquisaCredenciadoProfissionalRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast to the service interface selects the message-contract overload, which sends
            ' through the channel, instead of this overload with the same name.
            Dim retVal As ZALRIVO.CredenciadoProfissionalWS.listaPesquisaCredenciadoProfissionalResponse = CType(Me, ZALRIVO.CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl).listaPesquisaCredenciadoProfissional(inValue)
            ' The wrapper response is discarded, and its array is handed back as deserialized,
            ' without copying it or checking its length.
            Return retVal.[return]
        End Function
    End Class
End Namespace
