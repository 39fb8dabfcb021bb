' Declares the SOAP service contract through which callers invoke seven remote operations, altera
' through lista, over a WCF channel. Each operation takes one request wrapper type and returns one
' response wrapper type, so the wrappers decide the shape of each message rather than loose
' parameters. Every operation is serialized with XmlSerializer and registers the same thirteen
' known types. The interface holds no state; a proxy or channel factory built on it performs the
' calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace MidiaWS
    
    ''' <summary>
    ''' ConfigurationName is the value an endpoint in the application configuration must give as its
    ''' contract to bind to this interface, so renaming it detaches any configured client. Namespace
    ''' sets the contract's namespace for the SOAP exchange and has to stay equal to what the
    ''' service uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://midia.caf.teltalix.com/", ConfigurationName:="MidiaWS.MidiaRNImpl")>  _
    Public Interface MidiaRNImpl
        
        ''' <summary>
        ''' Action is empty, so requests carry an empty SOAP action, and ReplyAction is the
        ''' wildcard, so the reply is not tied to a fixed action value. The thirteen
        ''' ServiceKnownType entries let XmlSerializer recognise the contract's wrapper and element
        ''' types in this operation. The same set appears on all seven operations, in varying order,
        ''' so a type added to the contract must be added to each list. The result type
        ''' alteraResponse1 is a different type from alteraResponse, which appears only as a known
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALRIVO.MidiaWS.alteraRequest) As ZALRIVO.MidiaWS.alteraResponse1
        
        ''' <summary>
        ''' XmlSerializerFormat makes consultaSimplesRequest and consultaSimplesResponse1 follow
        ''' XmlSerializer rules, such as public read/write members and Xml attributes on the types,
        ''' rather than data-contract rules. The MessageParameter attribute gives the returned value
        ''' the name return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As ZALRIVO.MidiaWS.consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.MidiaWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' A separate operation from consultaSimples, with its own request and response wrappers.
        ''' The call is synchronous: it blocks until the reply arrives. Through WCF, a SOAP fault
        ''' from the service surfaces as a FaultException, and a transport failure or timeout
        ''' surfaces as a CommunicationException or TimeoutException, so callers must handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As ZALRIVO.MidiaWS.consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.MidiaWS.consultaResponse1
        
        ''' <summary>
        ''' Uses the same empty action, wildcard reply and thirteen known types as altera. Like
        ''' altera and excluiMidiasFiscalizacao, it puts no MessageParameter name on its result, so
        ''' the reply's naming comes only from the excluiListaResponse1 type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As ZALRIVO.MidiaWS.excluiListaRequest) As ZALRIVO.MidiaWS.excluiListaResponse1
        
        ''' <summary>
        ''' Every operation in this contract shares the same empty Action. The SOAP action therefore
        ''' cannot tell the operations apart, and each request is identified only by its body, which
        ''' is built from excluiMidiasFiscalizacaoRequest here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiMidiasFiscalizacao(ByVal request As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoRequest) As ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse1
        
        ''' <summary>
        ''' Returns listaPorAvaliacaoResponse directly rather than a 1-suffixed wrapper like altera
        ''' or consulta. Its result is named return like the other query operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPorAvaliacao(ByVal request As ZALRIVO.MidiaWS.listaPorAvaliacaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.MidiaWS.listaPorAvaliacaoResponse
        
        ''' <summary>
        ''' Nothing in this contract sets a session mode or marks operations as initiating or
        ''' terminating. As far as the interface goes, inclui and the other operations may be called
        ''' in any order on the same proxy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As ZALRIVO.MidiaWS.incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.MidiaWS.incluiResponse1
        
        ''' <summary>
        ''' Returns listaResponse, with the returned value named return. Its known-type list holds
        ''' the same thirteen types as the other six operations, only reordered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.excluiMidiasFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.listaPorAvaliacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.MidiaWS.lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALRIVO.MidiaWS.listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.MidiaWS.listaResponse
    End Interface
End Namespace
