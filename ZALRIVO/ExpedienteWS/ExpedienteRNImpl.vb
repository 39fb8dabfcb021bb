Namespace ExpedienteWS
    
    ''' <summary>
    ''' Declares the client-side contract for the case-file service. Every operation takes one
    ''' request wrapper object and returns one reply wrapper object. The Namespace value sets the
    ''' XML namespace of the contract and its messages, so it has to match the namespace the service
    ''' uses or the message elements will not line up. ConfigurationName is the name that an
    ''' endpoint's contract setting in the client configuration must use to select this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://expediente.caf.teltalix.com/", ConfigurationName:="ExpedienteWS.ExpedienteRNImpl")>  _
    Public Interface ExpedienteRNImpl
        
        ''' <summary>
        ''' Updates a case file. Action "" sends the request with an empty action, and ReplyAction
        ''' "*" accepts a reply with any action. XmlSerializerFormat means the wrapper types are
        ''' serialized with XmlSerializer, so their XML attributes control the element names. The
        ''' ServiceKnownType entries register the operation wrapper types for serialization. Each
        ''' operation repeats this list in its own order, and the order has no effect. The reply
        ''' type alteraExpedienteResponse1 is separate from the known type alteraExpedienteResponse.
        ''' Unlike consultaSimples, the result has no "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta))>  _
        Function alteraExpediente(ByVal request As alteraExpedienteRequest) As alteraExpedienteResponse1
        
        ''' <summary>
        ''' Looks up a case file. The request must be wrapped in consultaSimplesRequest because each
        ''' operation takes one message object, not loose arguments. The reply type is
        ''' consultaSimplesResponse1, kept distinct from the known type consultaSimplesResponse. Its
        ''' result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Looks up a case file. This is a separate operation from consultaSimples with its own
        ''' request and reply types, so a change to the shape of one does not carry over to the
        ''' other. The reply type consultaResponse1 must not be confused with the known type
        ''' consultaResponse. Its result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Registers a new case file. A timeout does not tell the caller whether the service stored
        ''' the file, so sending the same request again may register it twice. The reply type
        ''' incluiResponse1 is distinct from the known type incluiResponse. Its result is mapped to
        ''' the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Lists case files. The reply type listaResponse has no 1 suffix because no type of that
        ''' name is in the known-type list; only the request wrapper lista is. All matching entries
        ''' arrive in a single reply message. A large result therefore has to fit within the
        ''' binding's maximum received message size, or the call fails as a whole with no partial
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Searches case files that have been distributed. The reply type
        ''' pesquisaExpedienteDistribuidosResponse is not in the known-type list, so it carries no
        ''' suffix. Like the other searches, the whole result comes back in one message bounded by
        ''' the binding's size limits. Its result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse))>  _
        Function pesquisaExpedienteDistribuidos(ByVal request As pesquisaExpedienteDistribuidosRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaExpedienteDistribuidosResponse
        
        ''' <summary>
        ''' Searches case files. This is a different operation from pesquisaExpedienteDistribuidos,
        ''' with its own request and reply types. Switching a caller from one search to the other
        ''' means changing both the request and the reply type, not just the method name. The reply
        ''' type pesquisaExpedienteResponse is not in the known-type list and carries no suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse))>  _
        Function pesquisaExpediente(ByVal request As pesquisaExpedienteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaExpedienteResponse
        
        ''' <summary>
        ''' Checks a distribution against the same team or inspector. Nothing in this contract links
        ''' this check to distribuirExpediente: there is no transaction flow, and the two are
        ''' separate request-reply calls. The state the check saw can therefore change before the
        ''' distribution call reaches the service. The reply type
        ''' validaDistrParaMesmaEquipeOuFiscalResponse is not in the known-type list and carries no
        ''' suffix. Its result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function validaDistrParaMesmaEquipeOuFiscal(ByVal request As validaDistrParaMesmaEquipeOuFiscalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaDistrParaMesmaEquipeOuFiscalResponse
        
        ''' <summary>
        ''' Distributes a case file to inspectors. The checks exposed by
        ''' validaDistrParaMesmaEquipeOuFiscal, validaExistenciaDistrExpFiscal and
        ''' existeExpedientePendenciaApontamento are separate calls. Running them first does not
        ''' hold any state until this call arrives. A timeout leaves the outcome unknown, so the
        ''' caller cannot assume the distribution did not happen. The reply type
        ''' distribuirExpedienteResponse1 is distinct from the known type
        ''' distribuirExpedienteResponse. Its result has no "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse))>  _
        Function distribuirExpediente(ByVal request As distribuirExpedienteRequest) As distribuirExpedienteResponse1
        
        ''' <summary>
        ''' Returns a case file to an inspector. It is kept apart from devolverExpedienteCoordenador
        ''' and has its own request type, so the target is chosen by which operation is called, not
        ''' by a field shared between them. The reply type devolverExpedienteFiscalResponse1 is
        ''' distinct from the known type devolverExpedienteFiscalResponse. Its result has no
        ''' "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse))>  _
        Function devolverExpedienteFiscal(ByVal request As devolverExpedienteFiscalRequest) As devolverExpedienteFiscalResponse1
        
        ''' <summary>
        ''' Returns a case file to a coordinator. This is the counterpart of
        ''' devolverExpedienteFiscal and uses a separate request and reply pair. The reply type
        ''' devolverExpedienteCoordenadorResponse1 is distinct from the known type
        ''' devolverExpedienteCoordenadorResponse. Its result has no "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse))>  _
        Function devolverExpedienteCoordenador(ByVal request As devolverExpedienteCoordenadorRequest) As devolverExpedienteCoordenadorResponse1
        
        ''' <summary>
        ''' Cancels a case file. As with the other state-changing calls, a timeout does not show
        ''' whether the cancellation was applied, so the file's state should be read back before
        ''' acting again. The reply type cancelarExpedienteResponse1 is distinct from the known type
        ''' cancelarExpedienteResponse. Its result has no "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador))>  _
        Function cancelarExpediente(ByVal request As cancelarExpedienteRequest) As cancelarExpedienteResponse1
        
        ''' <summary>
        ''' Checks for an existing assignment before distribution. The answer reflects the service's
        ''' state only at the moment of the call, because no transaction spans it and a later
        ''' distribuirExpediente. The reply type validaExistenciaDistrExpFiscalResponse1 is distinct
        ''' from the known type validaExistenciaDistrExpFiscalResponse. Its result is mapped to the
        ''' name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse))>  _
        Function validaExistenciaDistrExpFiscal(ByVal request As validaExistenciaDistrExpFiscalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaExistenciaDistrExpFiscalResponse1
        
        ''' <summary>
        ''' Changes the receipt date recorded for a distribution. The date travels through
        ''' XmlSerializer, so the request's date member is written in xsd:dateTime form with its
        ''' DateTimeKind. A Local or Unspecified value can be read by the service as a different
        ''' instant from the one intended. The reply type alteraDthRecebimentoDistribuicaoResponse1
        ''' is distinct from the known type alteraDthRecebimentoDistribuicaoResponse. Its result has
        ''' no "return" name mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse))>  _
        Function alteraDthRecebimentoDistribuicao(ByVal request As alteraDthRecebimentoDistribuicaoRequest) As alteraDthRecebimentoDistribuicaoResponse1
        
        ''' <summary>
        ''' Checks whether a case file has pending notes. This is a separate call from
        ''' distribuirExpediente and cancelarExpediente, so a note added between the check and the
        ''' action is not seen by the check. The reply type
        ''' existeExpedientePendenciaApontamentoResponse1 is distinct from the known type
        ''' existeExpedientePendenciaApontamentoResponse. Its result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente))>  _
        Function existeExpedientePendenciaApontamento(ByVal request As existeExpedientePendenciaApontamentoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> existeExpedientePendenciaApontamentoResponse1
        
        ''' <summary>
        ''' Lists case files filtered by type. The reply type
        ''' listaExpedientesCredenciadoPorTipoResponse is not in the known-type list, so it carries
        ''' no suffix; only the request wrapper listaExpedientesCredenciadoPorTipo is. As with
        ''' lista, all matching entries arrive in one message, and the binding's maximum received
        ''' message size bounds how many can be returned. Its result is mapped to the name "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpedienteDistribuidos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaExpedientesCredenciadoPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelarExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaExistenciaDistrExpFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteCoordenador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeExpedientePendenciaApontamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(devolverExpedienteFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(distribuirExpedienteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDthRecebimentoDistribuicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaDistrParaMesmaEquipeOuFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaExpediente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function listaExpedientesCredenciadoPorTipo(ByVal request As listaExpedientesCredenciadoPorTipoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaExpedientesCredenciadoPorTipoResponse
    End Interface
End Namespace
