' Client proxy and message wrappers for a remote service that works on dadosCredenciadoED records.
' Each operation comes as a pair of methods. One implements the DadosCredenciadoRNImpl contract:
' it takes a wrapped request and passes it unchanged to the channel that ClientBase provides. The
' other is a public convenience method: it puts plain arguments into a request object, calls the
' first method through an interface cast, and returns the response's [return] field. The endpoint
' comes from configuration or from a binding and address, depending on which constructor runs.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' Request message for the lookup by fiscalizacaoED. IsWrapped puts arg0 inside a wrapper
    ''' element with the operation's name, and the Unqualified form writes that child element
    ''' without a namespace.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDadosCredencPorFiscaliz", WrapperNamespace:="http://dadoscredenciado.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaDadosCredencPorFiscalizRequest
        
        ''' <summary>
        ''' The member name arg0 becomes the element name on the wire, so renaming this field
        ''' changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://dadoscredenciado.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that fills the single body part in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message holding one dadosCredenciadoED in a field named [return]; the brackets are
    ''' needed because Return is a VB keyword.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDadosCredencPorFiscalizResponse", WrapperNamespace:="http://dadoscredenciado.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaDadosCredencPorFiscalizResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://dadoscredenciado.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dadosCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dadosCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase manages the channel's life cycle; an instance holds one channel, so a maintainer
    ''' should close or dispose it after use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DadosCredenciadoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl)
        Implements ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The remoteAddress string replaces the address in the named configuration entry, while
        ''' the binding stays as configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all: the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by EditorBrowsable Advanced, so callers see the plain altera
        ''' overload instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DadosCredenciadoWS_DadosCredenciadoRNImpl_altera(ByVal request As alteraRequest) As alteraResponse1 Implements DadosCredenciadoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' The response is assigned but not read, so a caller only learns of failure through an
        ''' exception from the channel.
        ''' </summary>
        Public Sub altera(ByVal arg0 As dadosCredenciadoED)
            Dim inValue As alteraRequest = New alteraRequest
            inValue.arg0 = arg0
            Dim retVal As alteraResponse1 = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DadosCredenciadoWS_DadosCredenciadoRNImpl_consulta(ByVal request As consultaRequest) As consultaResponse1 Implements DadosCredenciadoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Returns Nothing when the response carries no return element.
        ''' </summary>
        Public Function consulta(ByVal arg0 As dadosCredenciadoED) As dadosCredenciadoED
            Dim inValue As consultaRequest = New consultaRequest
            inValue.arg0 = arg0
            Dim retVal As consultaResponse1 = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DadosCredenciadoWS_DadosCredenciadoRNImpl_exclui(ByVal request As excluiRequest) As excluiResponse1 Implements DadosCredenciadoRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        Public Sub exclui(ByVal arg0 As dadosCredenciadoED)
            Dim inValue As excluiRequest = New excluiRequest
            inValue.arg0 = arg0
            Dim retVal As excluiResponse1 = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DadosCredenciadoWS_DadosCredenciadoRNImpl_inclui(ByVal request As incluiRequest) As incluiResponse1 Implements DadosCredenciadoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal arg0 As dadosCredenciadoED) As dadosCredenciadoED
            Dim inValue As incluiRequest = New incluiRequest
            inValue.arg0 = arg0
            Dim retVal As incluiResponse1 = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This contract method is public under the plain name lista, so it is an overload of the
        ''' convenience method below, distinguished only by its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As listaRequest) As listaResponse Implements DadosCredenciadoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel in one request, with arg0 before arg1; the array that comes back
        ''' can be Nothing if the service sends no items.
        ''' </summary>
        Public Function lista(ByVal arg0 As dadosCredenciadoED, ByVal arg1 As ZALRIVO.DadosCredenciadoWS.propriedadesLista) As dadosCredenciadoED()
            Dim inValue As listaRequest = New listaRequest
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaResponse = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DadosCredenciadoWS_DadosCredenciadoRNImpl_consultaDadosCredencPorFiscaliz(ByVal request As consultaDadosCredencPorFiscalizRequest) As consultaDadosCredencPorFiscalizResponse1 Implements DadosCredenciadoRNImpl.consultaDadosCredencPorFiscaliz
            Return MyBase.Channel.consultaDadosCredencPorFiscaliz(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation whose input is a fiscalizacaoED rather than a
        ''' dadosCredenciadoED.
        ''' </summary>
        Public Function consultaDadosCredencPorFiscaliz(ByVal arg0 As fiscalizacaoED) As dadosCredenciadoED
            Dim inValue As consultaDadosCredencPorFiscalizRequest = New consultaDadosCredencPorFiscalizRequest
            inValue.arg0 = arg0
            Dim retVal As consultaDadosCredencPorFiscalizResponse1 = CType(Me,ZALRIVO.DadosCredenciadoWS.DadosCredenciadoRNImpl).consultaDadosCredencPorFiscaliz(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
