' Declares the WCF contract of a fourth remote SOAP service with six request-and-reply operations:
' five share their names with operations of CriterioFiscDenunciaRNImpl, and
' consultaDadosCredencPorFiscaliz belongs to this contract alone. Each operation uses an empty
' request action, a wildcard reply action, XmlSerializer formatting and an identical list of
' eleven known types. consulta, inclui, lista and consultaDadosCredencPorFiscaliz name their
' result part "return", while altera and exclui leave it at the WCF default. The interface holds
' no state and needs no particular order of calls.
Option Strict On
Option Explicit On


Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' The ConfigurationName "DadosCredenciadoWS.DadosCredenciadoRNImpl" is the key a client
    ''' endpoint uses to select this contract. Because neighbouring contracts reuse operation names
    ''' like altera and consulta, this key and the Namespace argument are what keep their endpoints
    ''' and messages apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://dadoscredenciado.caf.teltalix.com/", ConfigurationName:="DadosCredenciadoWS.DadosCredenciadoRNImpl")>  _
    Public Interface DadosCredenciadoRNImpl
        
        ''' <summary>
        ''' altera sends alteraRequest and gets alteraResponse1 back, with no result name set.
        ''' Compared with CriterioFiscDenunciaRNImpl, this known-type list has
        ''' consultaDadosCredencPorFiscaliz and consultaDadosCredencPorFiscalizResponse and lacks
        ''' excluiListaResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        ''' <summary>
        ''' consulta returns consultaResponse1 under the name "return". It is a separate operation
        ''' on a separate service from the same-named ones in CriterioFiscDenunciaRNImpl and
        ''' CredenciadoProfissionalRNImpl, reached through its own endpoint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' exclui sends excluiRequest and returns excluiResponse1 without a result name, the second
        ''' and last such operation here after altera.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' inclui sends incluiRequest and returns incluiResponse1, its result part named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' lista sends listaRequest and returns listaResponse, the one response type in this
        ''' contract without a "1" suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' consultaDadosCredencPorFiscaliz sends consultaDadosCredencPorFiscalizRequest and returns
        ''' consultaDadosCredencPorFiscalizResponse1. The consultaDadosCredencPorFiscalizResponse
        ''' entry in the known-type list is a distinct type from that reply, and this operation has
        ''' no counterpart in the other three contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscaliz)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCredencPorFiscalizResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaDadosCredencPorFiscaliz(ByVal request As consultaDadosCredencPorFiscalizRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaDadosCredencPorFiscalizResponse1
        
    End Interface
    
End Namespace
