' Declares a WCF service contract with eleven operations, each taking one request wrapper object
' and returning one response wrapper object, so every call is a single request message answered by
' a single reply. Every operation is serialized with XmlSerializer rather than
' DataContractSerializer, and each registers the same seventeen known types in the same order. A
' new type that can appear inside these messages therefore has to be added to every operation's
' list, not just one. The interface holds no state, and nothing in the contract requires one
' operation to be called before another. Option Strict and Option Explicit turn implicit narrowing
' conversions and undeclared variables into compile errors throughout the file.
Option Strict On
Option Explicit On


Namespace FiscalWS
    
    ''' <summary>
    ''' The ServiceContract namespace becomes the XML namespace of the contract's messages, so
    ''' changing it changes the element names on the wire and the other side must agree.
    ''' ConfigurationName is the name that endpoint configuration uses to find this contract.
    ''' Renaming the interface in code leaves that name as it is, while editing ConfigurationName
    ''' breaks any configuration that still refers to the old value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://fiscal.example/", ConfigurationName:="FiscalWS.FiscalRNImpl")>  _
    Public Interface FiscalRNImpl
        
        ''' <summary>
        ''' Every operation in the interface repeats this block of attributes: OperationContract
        ''' with the same Action and a wildcard ReplyAction, XmlSerializerFormat, and seventeen
        ''' ServiceKnownType entries. The known types let the serializer recognize those classes
        ''' when they appear in a message where a base or object type is declared; a type missing
        ''' from the list cannot be read or written in that position. The altera operation returns
        ''' alteraResponse1. The suffix keeps it distinct from the alteraResponse class in the
        ''' known-type list, because both names must be unique in this namespace. This operation
        ''' carries no MessageParameter attribute on its return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        ''' <summary>
        ''' The MessageParameter attribute on the return value names the result part "return" in the
        ''' reply instead of the operation-derived default. Removing or renaming it changes the XML
        ''' the other side must produce and read. getEquipeED takes a getEquipeEDRequest wrapper. It
        ''' returns getEquipeEDResponse1, which is a different class from the getEquipeEDResponse
        ''' known type above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function getEquipeED(ByVal request As getEquipeEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getEquipeEDResponse1
        
        ''' <summary>
        ''' The consulta operation follows the same pattern: the request and reply are each wrapped
        ''' in one object, and the result is named "return". Its reply type consultaResponse1 is
        ''' separate from the consultaResponse class registered as a known type. Code that unpacks
        ''' the reply therefore works with consultaResponse1, and any consultaResponse is reached
        ''' through it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Like altera, the excluiLista operation has no MessageParameter on its return value, so
        ''' its reply keeps the default result naming. Its reply wrapper excluiListaResponse1 is
        ''' distinct from the excluiListaResponse known type. The request wrapper excluiListaRequest
        ''' carries the call's input, and the caller must build one request object per call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' The exclui operation is the third operation without a MessageParameter attribute on its
        ''' return value. It pairs excluiRequest with excluiResponse1. The separately named exclui
        ''' and excluiResponse classes sit in the shared known-type list, which lets the serializer
        ''' handle them wherever the messages allow them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' The inclui operation takes an incluiRequest and returns incluiResponse1, with the result
        ''' part named "return". As elsewhere in the interface, the classes named inclui and
        ''' incluiResponse in the known-type list are separate from the wrapper pair. Changing
        ''' either wrapper's shape changes the message this operation exchanges.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' The lista operation returns listaResponse without a numeric suffix, because no class of
        ''' that name is in the known-type list, while the lista class is. The result part is named
        ''' "return", and the request travels as a single listaRequest object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' The listaFiscaisDisponiveis operation exchanges listaFiscaisDisponiveisRequest for
        ''' listaFiscaisDisponiveisResponse, and the result is named "return". Its reply type also
        ''' carries no suffix. The same-named listaFiscaisDisponiveis class is registered as a known
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function listaFiscaisDisponiveis(ByVal request As listaFiscaisDisponiveisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFiscaisDisponiveisResponse
        
        ''' <summary>
        ''' The listaFiscaisDisponiveisParaEquipe operation has the same shape as the previous
        ''' operation but its own request and reply wrappers. Callers cannot reuse a
        ''' listaFiscaisDisponiveisRequest here, because each operation binds to exactly one request
        ''' type. The result part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function listaFiscaisDisponiveisParaEquipe(ByVal request As listaFiscaisDisponiveisParaEquipeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFiscaisDisponiveisParaEquipeResponse
        
        ''' <summary>
        ''' The listaFiscaisNaoAfastados operation takes listaFiscaisNaoAfastadosRequest and returns
        ''' listaFiscaisNaoAfastadosResponse, with the result named "return". The
        ''' listaFiscaisNaoAfastados class appears in the known-type list shared by all eleven
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function listaFiscaisNaoAfastados(ByVal request As listaFiscaisNaoAfastadosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaFiscaisNaoAfastadosResponse
        
        ''' <summary>
        ''' The consultaFiscalDisponivel operation is the last one. It returns
        ''' consultaFiscalDisponivelResponse1, which is kept apart from the
        ''' consultaFiscalDisponivelResponse known type, and its result part is named "return". An
        ''' operation added here would need its own OperationContract attributes and known-type
        ''' list, because the attributes on other members do not carry over.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisNaoAfastados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getEquipeEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivel)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaFiscalDisponivelResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveisParaEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFiscaisDisponiveis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function consultaFiscalDisponivel(ByVal request As consultaFiscalDisponivelRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaFiscalDisponivelResponse1
    End Interface
End Namespace
