Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' Declares the client-side WCF service contract for a remote SOAP service with ten
    ''' request-reply operations. Each operation takes one request object and returns one response
    ''' object. A caller gets a channel or client built on this interface and fills a request; the
    ''' call then serializes it with XmlSerializer, sends it, waits for the reply and deserializes
    ''' the response. The contract keeps no state between calls and imposes no order on them.
    ''' ConfigurationName is the key a client endpoint in the application configuration must use, so
    ''' changing it breaks that lookup even if the interface name stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", ConfigurationName:="CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImpl")>  _
    Public Interface CafProcessoAdministrativoRNImpl
        
        ''' <summary>
        ''' Action is empty on every operation, so each request goes out with the same empty SOAP
        ''' action. The service then tells operations apart only by the root element of the request
        ''' body, and each request wrapper must keep its own element. ReplyAction "*" accepts a
        ''' reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse))>  _
        Function alteraProcessoAdministrativo(ByVal request As alteraProcessoAdministrativoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraProcessoAdministrativoResponse1
        
        ''' <summary>
        ''' Every operation lists the same 16 known types, only in a different order, and the order
        ''' has no effect. A type added to this contract has to go into all of these lists. If an
        ''' operation's list lacks a type, that type is not one the serializer expects in that
        ''' operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' The result part is named "return" rather than the default name WCF derives from the
        ''' operation. Changing or dropping this name changes which reply element is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' This call, like every call here, is synchronous request-reply and blocks until the reply
        ''' arrives or the binding's timeout expires. Called from a form's UI thread, it freezes the
        ''' window for that time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Messages are written and read by XmlSerializer, not DataContractSerializer. Element
        ''' names come from the message types, their members and their XML attributes, so renaming
        ''' one of those changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' The interface member and the known type share the name pesquisaProcessoAdministrativo.
        ''' Inside GetType the name refers to the type, not to this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function pesquisaProcessoAdministrativo(ByVal request As pesquisaProcessoAdministrativoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaProcessoAdministrativoResponse
        
        ''' <summary>
        ''' The return type ends in 1 because cancelaProcessoAdministrativoResponse is already a
        ''' known type in this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse))>  _
        Function cancelaProcessoAdministrativo(ByVal request As cancelaProcessoAdministrativoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelaProcessoAdministrativoResponse1
        
        ''' <summary>
        ''' No Name is set on OperationContract, so WCF takes the operation name from the method
        ''' name, and renaming this method changes the operation name in the contract description.
        ''' The parameter type listaPorCredenciadoRequest is a different type from the known type
        ''' listaPorCredenciado, and callers pass the Request type. The return type keeps its plain
        ''' name because no known type here is called listaPorCredenciadoResponse. No FaultContract
        ''' is declared, so an error reported by the service surfaces as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse))>  _
        Function listaPorCredenciado(ByVal request As listaPorCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorCredenciadoResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is used with its default settings, Document style and Literal use,
        ''' as on every operation in this interface. IsOneWay is not set, so the channel waits for a
        ''' reply even when the caller needs nothing back. As with listaPorCredenciado, the return
        ''' type has no trailing 1, because no known type is named
        ''' listaAbertosPorCredenciadoResponse. The operations follow no required order in this
        ''' interface, and moving one does not change how calls are dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function listaAbertosPorCredenciado(ByVal request As listaAbertosPorCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaAbertosPorCredenciadoResponse
        
        ''' <summary>
        ''' The return type ends in 1 because encerraProcessoAdministrativoResponse is already a
        ''' known type in this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(encerraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAbertosPorCredenciado))>  _
        Function encerraProcessoAdministrativo(ByVal request As encerraProcessoAdministrativoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> encerraProcessoAdministrativoResponse1
        
    End Interface
    
End Namespace
