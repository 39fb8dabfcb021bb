Option Strict Off
Option Explicit On


Namespace TipoDenunciaWS
    
    ''' <summary>
    ''' WCF service contract with nine operations. Each operation takes one request message object
    ''' and returns one response object, and a channel built on this interface turns each call into
    ''' a SOAP exchange. XmlSerializerFormat on every operation makes WCF serialize those messages
    ''' with XmlSerializer, which is why the payload types rely on XmlElement Order and Specified
    ''' flags. ConfigurationName must match the contract name that endpoints use in configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", ConfigurationName:="TipoDenunciaWS.TipoDenunciaRNImpl")>  _
    Public Interface TipoDenunciaRNImpl
        
        ''' <summary>
        ''' Every operation here has an empty Action, so the outgoing SOAP action is the same empty
        ''' value for all nine calls and the body's wrapper element is what differs. ReplyAction "*"
        ''' accepts a reply whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' excluiListaResponse1 has no body members, so this call returns an empty object. The
        ''' caller learns only that no fault came back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' The request carries one tipoDenunciaED in arg0, and its nroIntTipoDenuncia is sent only
        ''' when the matching Specified flag is True.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaTipoDenunciaDisponiveis(ByVal request As listaTipoDenunciaDisponiveisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoDenunciaDisponiveisResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaAssociados(ByVal request As listaAssociadosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaAssociadosResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function associaTipoCriterio(ByVal request As associaTipoCriterioRequest) As associaTipoCriterioResponse1
    End Interface
End Namespace
