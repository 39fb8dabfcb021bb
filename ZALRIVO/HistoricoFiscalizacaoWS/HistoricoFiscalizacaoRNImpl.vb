' Declares a WCF service contract of twelve synchronous request/response operations. Each
' operation takes one request object and returns one response object, and each is serialized with
' XmlSerializer rather than DataContractSerializer. Each operation declares an empty request
' action and a wildcard reply action. Each also registers the same seventeen body types as known
' types, so a member declared with a base type can still be read as any of those types whichever
' operation carries it. A channel or proxy built on this interface finds its endpoint through the
' contract's configuration name. No FaultContract is declared, so a SOAP fault from any operation
' reaches the caller as an untyped FaultException.
Option Strict Off
Option Explicit On


Namespace HistoricoFiscalizacaoWS
    
    ''' <summary>
    ''' The ServiceContract Namespace sets the XML namespace for this contract's operations and
    ''' messages, so it must match what the remote service publishes or requests will not be
    ''' recognized. ConfigurationName is the string that an endpoint's contract attribute in the
    ''' application configuration must use to bind to this interface. Because of that, renaming the
    ''' VB interface or its namespace does not break configuration lookup as long as this value is
    ''' unchanged. GeneratedCodeAttribute marks the interface as produced by a System.ServiceModel
    ''' tool.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://historicofiscalizacao.caf.teltalix.com/", ConfigurationName:="HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl")>  _
    Public Interface HistoricoFiscalizacaoRNImpl
        
        ''' <summary>
        ''' altera sends an alteraRequest and returns alteraResponse1, which is a separate type from
        ''' the alteraResponse listed among the known types. Among the twelve operations, only this
        ''' one has no MessageParameter on its result, so the result keeps WCF's default naming.
        ''' Action "" sends the request with an empty action, so the service must tell operations
        ''' apart by the message body. ReplyAction "*" leaves the reply's action open instead of
        ''' requiring a specific one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        ''' <summary>
        ''' consultaSimples returns consultaSimplesResponse1. MessageParameter names its result
        ''' "return" on the wire, while the VB function keeps its own name. Both consultaSimples and
        ''' consultaSimplesResponse appear in its known-type list. The order of ServiceKnownType
        ''' entries changes from one operation to the next but has no effect; what matters is that
        ''' every operation lists the same set. To add a new body type, add it to every operation's
        ''' list, or an operation without it may fail to read that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' consulta follows the same pattern as consultaSimples. It sends a consultaRequest and
        ''' expects consultaResponse1, with consulta and consultaResponse both registered as known
        ''' types. Worked example: a call goes out as one SOAP message with an empty action and an
        ''' XmlSerializer-written body. If the reply contains an element typed as consultaResponse,
        ''' the known-type entry lets XmlSerializer map it to that class. The call blocks until the
        ''' reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' getNroFiscalizacaoDistinct returns getNroFiscalizacaoDistinctResponse, with no "1"
        ''' suffix. Its request body type is in the known-type list, but its response type is not.
        ''' Only five response types are registered as known types: those of altera,
        ''' consultaSimples, consulta, inclui and consultaPorNroIntFiscalizacao. The operations
        ''' returning a type named with a "1" suffix are exactly those five. Keep this pairing in
        ''' mind when adding a response type, so the known type and the returned type do not
        ''' collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getNroFiscalizacaoDistinct(ByVal request As getNroFiscalizacaoDistinctRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getNroFiscalizacaoDistinctResponse
        
        ''' <summary>
        ''' inclui sends an incluiRequest and returns incluiResponse1. Both inclui and
        ''' incluiResponse are registered as known types. The XmlSerializerFormat at the end of the
        ''' attribute list applies only to this operation. Removing it would switch the operation to
        ''' DataContractSerializer, which reads and writes XML differently. Replies would then
        ''' likely no longer bind to the response classes, even though the method signature stays
        ''' the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' lista returns listaResponse, which is not among the known types; only the request body
        ''' type lista is. Like the other operations, it uses a single request wrapper, so any input
        ''' values are carried inside listaRequest rather than as separate method parameters. Adding
        ''' a parameter therefore means changing the request class, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' listaHistFiscalizacao sends a listaHistFiscalizacaoRequest and returns
        ''' listaHistFiscalizacaoResponse. The result is renamed "return" by MessageParameter. As
        ''' with lista, only the request body type listaHistFiscalizacao is registered as a known
        ''' type; its response type is not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHistFiscalizacao(ByVal request As listaHistFiscalizacaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHistFiscalizacaoResponse
        
        ''' <summary>
        ''' consultaPorNroIntFiscalizacao returns consultaPorNroIntFiscalizacaoResponse1. Both
        ''' consultaPorNroIntFiscalizacao and consultaPorNroIntFiscalizacaoResponse are registered
        ''' as known types, making this the fifth operation whose own response type is also in the
        ''' list. Its Action is empty like every other operation's. The operation name and the
        ''' request body therefore have to identify the call to the service, since no distinct
        ''' action header does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaPorNroIntFiscalizacao(ByVal request As consultaPorNroIntFiscalizacaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPorNroIntFiscalizacaoResponse1
        
        ''' <summary>
        ''' listaPorTipoDestinoPendencia returns listaPorTipoDestinoPendenciaResponse, whose type is
        ''' not registered as a known type. The known types are listed starting with
        ''' listaPorTipoDestinoPendencia and listaCargaHistoricoFiscalizacao, but the set is the
        ''' same seventeen as for every other operation. The order of the entries does not change
        ''' serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPorTipoDestinoPendencia(ByVal request As listaPorTipoDestinoPendenciaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorTipoDestinoPendenciaResponse
        
        ''' <summary>
        ''' listaCargaHistoricoFiscalizacao sends a listaCargaHistoricoFiscalizacaoRequest and gets
        ''' back a listaCargaHistoricoFiscalizacaoResponse, with the result named "return". Its
        ''' known-type list ends with consultaSimples instead of placing it beside
        ''' consultaSimplesResponse, which is only a difference in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaCargaHistoricoFiscalizacao(ByVal request As listaCargaHistoricoFiscalizacaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCargaHistoricoFiscalizacaoResponse
        
        ''' <summary>
        ''' listaHistoricoCredenciado lists XmlSerializerFormat first instead of last. The order of
        ''' attributes inside one bracket does not matter, so the serializer choice is the same as
        ''' for the other operations. Its own request body type listaHistoricoCredenciado is known,
        ''' and its response type listaHistoricoCredenciadoResponse is not.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse))>  _
        Function listaHistoricoCredenciado(ByVal request As listaHistoricoCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHistoricoCredenciadoResponse
        
        ''' <summary>
        ''' listaHistoricoReincidenteCredenciado is the last operation in the contract. It returns
        ''' listaHistoricoReincidenteCredenciadoResponse, with the result named "return", and
        ''' registers the same seventeen known types. A new operation added to this interface needs
        ''' the same three elements: the OperationContract with an empty Action and a wildcard
        ''' ReplyAction, the full known-type set, and XmlSerializerFormat. It also has to be added
        ''' to any class that implements this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNroFiscalizacaoDistinct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoReincidenteCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoDestinoPendencia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorNroIntFiscalizacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCargaHistoricoFiscalizacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoCredenciado)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHistoricoReincidenteCredenciado(ByVal request As listaHistoricoReincidenteCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHistoricoReincidenteCredenciadoResponse
        
    End Interface
End Namespace
