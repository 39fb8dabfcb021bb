' Declares, as a WCF service contract, how a client calls a remote SOAP service through six
' operations, each taking one request object and returning one response object. A channel or
' client typed on this interface turns a method call into a single request message and returns
' only once the reply has been read back into the response type. All six operations carry the same
' settings: an empty request action, a wildcard reply action, XmlSerializer formatting, a result
' part named "return", and one shared list of eight known types. The interface keeps no state and
' sets no order of calls, so each operation stands alone.
Option Strict On
Option Explicit On


Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' WCF matches a configured client endpoint to this contract by the ConfigurationName string,
    ''' not by the interface's type name. Renaming the interface therefore leaves configuration
    ''' working, while editing this string breaks every endpoint that names it. The Namespace
    ''' argument qualifies the contract in its service description and messages, and it has to agree
    ''' with the remote service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://credenciadoprofissional.caf.teltalix.com/", ConfigurationName:="CredenciadoProfissionalWS.CredenciadoProfissionalRNImpl")>  _
    Public Interface CredenciadoProfissionalRNImpl
        
        ''' <summary>
        ''' An empty Action means the request carries no action value, so the remote side can tell
        ''' this operation from its siblings only by the message body. ReplyAction "*" accepts a
        ''' reply whatever action it declares. XmlSerializerFormat hands serialization to
        ''' XmlSerializer, so the XML attributes on consultaSimplesRequest and
        ''' consultaSimplesResponse1 decide the wire layout. The ServiceKnownType entries add
        ''' further types that this serializer must be able to handle beyond the two in the
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' listaProfissionaisAFiscalizarRequest goes out and listaProfissionaisAFiscalizarResponse
        ''' comes back. Known types are declared per operation, so a type added to this list but not
        ''' to the others could appear only in this operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaProfissionaisAFiscalizar(ByVal request As listaProfissionaisAFiscalizarRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfissionaisAFiscalizarResponse
        
        ''' <summary>
        ''' The reply type here is consultaResponse1, a different type from the consultaResponse
        ''' named in the known-type list, so code handling the result of consulta works with
        ''' consultaResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' lista returns listaResponse, which is not in the known-type list; the serializer still
        ''' handles it because the types in an operation's signature are included without being
        ''' listed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' If the service answers with a SOAP fault, WCF raises it to the caller as a
        ''' FaultException instead of returning a sListaCodCredenciadoProfissionalPorRegiaoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function sListaCodCredenciadoProfissionalPorRegiao(ByVal request As sListaCodCredenciadoProfissionalPorRegiaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> sListaCodCredenciadoProfissionalPorRegiaoResponse
        
        ''' <summary>
        ''' The "return" name on the result, set here as on every other operation of this contract,
        ''' labels the reply part in the operation description; the response type's own attributes
        ''' still govern what that part contains.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfissionaisAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoProfissionalPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPesquisaCredenciadoProfissional(ByVal request As listaPesquisaCredenciadoProfissionalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPesquisaCredenciadoProfissionalResponse
        
    End Interface
    
End Namespace
