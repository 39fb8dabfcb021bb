' Declares the WCF contract for a second remote SOAP service whose seven operations follow the
' one-request, one-response shape: each method sends a single wrapper object and returns the
' matching reply object. Every operation carries an empty request action, a wildcard reply action,
' XmlSerializer formatting, a result part named "return", and the same list of ten known types.
' Names such as consultaSimples, lista and consultaSimplesResponse1 recur in
' CredenciadoProfissionalRNImpl, but each contract sits in its own namespace, here CredenciadoWS,
' so the same simple names do not clash. The interface keeps no state and needs no order of calls.
Option Strict On
Option Explicit On


Namespace CredenciadoWS
    
    ''' <summary>
    ''' The client configuration refers to this contract through the string
    ''' "CredenciadoWS.CredenciadoRNImpl". It equals the namespace-qualified interface name, but WCF
    ''' compares the string, not the type, so it only works while the configuration repeats it
    ''' exactly. The contract Namespace differs from the other services' namespaces, which keeps
    ''' each service's messages separately qualified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://credenciado.caf.teltalix.com/", ConfigurationName:="CredenciadoWS.CredenciadoRNImpl")>  _
    Public Interface CredenciadoRNImpl
        
        ''' <summary>
        ''' listaCredenciadosAFiscalizarRequest is sent and listaCredenciadosAFiscalizarResponse is
        ''' returned. The ten ServiceKnownType entries are repeated word for word on each of the
        ''' seven operations, so any of those types is accepted in any operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaCredenciadosAFiscalizar(ByVal request As listaCredenciadosAFiscalizarRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCredenciadosAFiscalizarResponse
        
        ''' <summary>
        ''' consultaSimples returns consultaSimplesResponse1, not the consultaSimplesResponse in the
        ''' known-type list; the two names are separate types, so a result read from this call is a
        ''' consultaSimplesResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' getNomeAbreviado pairs getNomeAbreviadoRequest with getNomeAbreviadoResponse1. The call
        ''' blocks the caller until the reply arrives or the binding's send timeout passes, and WCF
        ''' reports a timeout as a TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getNomeAbreviado(ByVal request As getNomeAbreviadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getNomeAbreviadoResponse1
        
        ''' <summary>
        ''' lista sends a listaRequest and receives listaResponse; the type named lista in the
        ''' known-type list is separate from both of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' sListaCodCredenciadoPorRegiao takes sListaCodCredenciadoPorRegiaoRequest and gives
        ''' sListaCodCredenciadoPorRegiaoResponse. It matches
        ''' sListaCodCredenciadoProfissionalPorRegiao in the other contract only by name. A
        ''' transport failure during the call leaves the channel faulted, so later calls on that
        ''' same channel also fail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function sListaCodCredenciadoPorRegiao(ByVal request As sListaCodCredenciadoPorRegiaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> sListaCodCredenciadoPorRegiaoResponse
        
        ''' <summary>
        ''' listaPesquisaCredenciado, listaPesquisaCredenciadoHistorico and
        ''' listaPesquisaCredenciadoProcessoAdministrativo each have their own request and response
        ''' pair, so a request object built for one cannot be passed to another. This one sends
        ''' listaPesquisaCredenciadoRequest and returns listaPesquisaCredenciadoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPesquisaCredenciado(ByVal request As listaPesquisaCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPesquisaCredenciadoResponse
        
        ''' <summary>
        ''' listaPesquisaCredenciadoHistoricoRequest goes out and
        ''' listaPesquisaCredenciadoHistoricoResponse comes back. The known-type entry
        ''' listaPesquisaCredenciadoHistorico is a different type from the request this method
        ''' takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPesquisaCredenciadoHistorico(ByVal request As listaPesquisaCredenciadoHistoricoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPesquisaCredenciadoHistoricoResponse
        
        ''' <summary>
        ''' listaPesquisaCredenciadoProcessoAdministrativo closes the contract with the same
        ''' attribute block as the other six. The "return" result name is present on all seven
        ''' operations here, unlike some operations in CriterioFiscDenunciaRNImpl and
        ''' DadosCredenciadoRNImpl.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getNomeAbreviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCredenciadosAFiscalizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoHistorico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPesquisaCredenciadoProcessoAdministrativo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(sListaCodCredenciadoPorRegiao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPesquisaCredenciadoProcessoAdministrativo(ByVal request As listaPesquisaCredenciadoProcessoAdministrativoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPesquisaCredenciadoProcessoAdministrativoResponse
        
    End Interface
    
End Namespace
