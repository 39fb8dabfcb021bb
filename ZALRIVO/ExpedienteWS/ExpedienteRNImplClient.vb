' Defines the SOAP messages for three operations of an expediente service and a client proxy that
' sends every operation of that service contract. Each operation comes in two forms. One is an
' explicit contract implementation that passes a whole request message to the channel. The other
' is a convenience method that takes plain arguments, wraps them in the request message, calls the
' first form through the contract interface, and unwraps the response's return field if there is
' one. All calls share the one channel owned by the ClientBase base class, so a single client
' instance carries every operation's traffic.
Namespace ExpedienteWS

    ''' <summary>
    ''' Request message for alteraDthRecebimentoDistribuicao. IsWrapped makes the SOAP body a single
    ''' alteraDthRecebimentoDistribuicao element in the service namespace, with the members below as
    ''' its children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDthRecebimentoDistribuicao", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDthRecebimentoDistribuicaoRequest

        ''' <summary>
        ''' Order fixes the position of this member inside the wrapper element. Unqualified form
        ''' writes the child element without a namespace, even though the wrapper itself is
        ''' namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED

        ''' <summary>
        ''' The parameterless constructor lets the serializer build an empty message before filling
        ''' its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the only body member in one step; the client methods
        ''' below set the field directly instead.
        ''' </summary>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response to alteraDthRecebimentoDistribuicao, which has no body members, so the wrapper
    ''' element carries no data. A reply in this shape only tells the caller that the operation
    ''' finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDthRecebimentoDistribuicaoResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDthRecebimentoDistribuicaoResponse1

        ''' <summary>
        ''' Kept so the serializer can build the empty response when the reply arrives.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for existeExpedientePendenciaApontamento, carrying one
    ''' historicoFiscalizacaoED as its only child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeExpedientePendenciaApontamento", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class existeExpedientePendenciaApontamentoRequest

        ''' <summary>
        ''' This is the only member, so its Order of 0 makes it the first and only child of the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As historicoFiscalizacaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As historicoFiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper whose single Boolean child is the answer that the convenience method
    ''' returns to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeExpedientePendenciaApontamentoResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class existeExpedientePendenciaApontamentoResponse1

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return, so both the field and the XML
        ''' element are named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameter is also escaped as [return]; Me.[return] tells the field apart from the
        ''' parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request with two ordered body members: the expediente filter goes first, then the list of
    ''' situation codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaExpedientesCredenciadoPorTipo", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaExpedientesCredenciadoPorTipoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED

        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own repeated arg1 element, with
        ''' no enclosing array element. For example, arg0 plus two enum values produce one arg0
        ''' element followed by two arg1 elements, in the Order 0 then 1 sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As codGddSituacaoExpedienteEnum

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets both members. If arg1 is left as Nothing, that member is not filled in.
        ''' </summary>
        Public Sub New(ByVal arg0 As expedienteED, ByVal arg1() As codGddSituacaoExpedienteEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response that holds a list of expedientes as repeated return elements inside the
    ''' listaExpedientesCredenciadoPorTipoResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaExpedientesCredenciadoPorTipoResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaExpedientesCredenciadoPorTipoResponse

        ''' <summary>
        ''' Repeated return elements are collected into this array in the order they appear in the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds a response around an existing array without copying its elements.
        ''' </summary>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Client proxy for the ExpedienteRNImpl contract. It inherits channel creation, opening and
    ''' closing from ClientBase and adds the contract's operations on top. Callers normally use the
    ''' friendly overloads; the Advanced-marked members are the actual contract implementations.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class ExpedienteRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.ExpedienteWS.ExpedienteRNImpl)
        Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl

        ''' <summary>
        ''' Reads the endpoint from the application configuration. ClientBase expects exactly one
        ''' endpoint for this contract to be configured there.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when more than one
        ''' endpoint for this contract is configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding settings from the named configuration entry but replaces its address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can carry identity and
        ''' headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, with no configuration file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' This explicit implementation has a different name from the public alteraExpediente.
        ''' EditorBrowsable Advanced hides it from ordinary IntelliSense so callers reach for the
        ''' argument-based overload. It passes the request straight to MyBase.Channel, the proxy
        ''' that ClientBase creates and reuses for every call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_alteraExpediente(ByVal request As alteraExpedienteRequest) As alteraExpedienteResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.alteraExpediente
            Return MyBase.Channel.alteraExpediente(request)
        End Function

        ''' <summary>
        ''' Wraps the single argument in a request message and sends it. The service returns no
        ''' data, so a successful return just means the call completed; service faults come back as
        ''' exceptions thrown from the channel call.
        ''' </summary>
        Public Sub alteraExpediente(ByVal arg0 As expedienteED)
            Dim inValue As alteraExpedienteRequest = New alteraExpedienteRequest
            inValue.arg0 = arg0
            ' Casting Me to the contract interface is the only way to reach the implementation
            ' above, because its public name differs from the contract method name. retVal is
            ' assigned but never read.
            Dim retVal As alteraExpedienteResponse1 = CType(Me,ExpedienteRNImpl).alteraExpediente(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_consultaSimples(ByVal request As consultaSimplesRequest) As consultaSimplesResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function

        ''' <summary>
        ''' Sends the given expediente as the request body and returns the expediente found in the
        ''' reply's return field.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As expedienteED) As expedienteED
            Dim inValue As consultaSimplesRequest = New consultaSimplesRequest
            inValue.arg0 = arg0
            Dim retVal As consultaSimplesResponse1 = CType(Me,ExpedienteRNImpl).consultaSimples(inValue)
            ' The caller gets back the deserialized object from the response, not the arg0
            ' instance it passed in.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_consulta(ByVal request As consultaRequest) As consultaResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function

        Public Function consulta(ByVal arg0 As expedienteED) As expedienteED
            Dim inValue As consultaRequest = New consultaRequest
            inValue.arg0 = arg0
            Dim retVal As consultaResponse1 = CType(Me,ExpedienteRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_inclui(ByVal request As incluiRequest) As incluiResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function

        Public Function inclui(ByVal arg0 As expedienteED) As expedienteED
            Dim inValue As incluiRequest = New incluiRequest
            inValue.arg0 = arg0
            Dim retVal As incluiResponse1 = CType(Me,ExpedienteRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Unlike most operations here, the contract implementation keeps the plain name lista. It
        ''' is overloaded by parameter type with the convenience version below, so passing a
        ''' listaRequest selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As listaRequest) As listaResponse Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Fills arg0 with the filter and arg1 with the listing properties, then calls the contract
        ''' overload through the interface cast. Overload resolution then picks the listaRequest
        ''' version rather than recursing into this method.
        ''' </summary>
        Public Function lista(ByVal arg0 As expedienteED, ByVal arg1 As propriedadesLista) As expedienteED()
            Dim inValue As listaRequest = New listaRequest
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaResponse = CType(Me,ExpedienteRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Shares its name with the argument-based overload below; the single
        ''' pesquisaExpedienteDistribuidosRequest parameter is what tells them apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisaExpedienteDistribuidos(ByVal request As pesquisaExpedienteDistribuidosRequest) As pesquisaExpedienteDistribuidosResponse Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.pesquisaExpedienteDistribuidos
            Return MyBase.Channel.pesquisaExpedienteDistribuidos(request)
        End Function

        ''' <summary>
        ''' The three arguments map positionally onto arg0, arg1 and arg2 of the request, so
        ''' swapping arguments of the same type would send them under the wrong element names.
        ''' </summary>
        Public Function pesquisaExpedienteDistribuidos(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista) As expedienteED()
            Dim inValue As pesquisaExpedienteDistribuidosRequest = New pesquisaExpedienteDistribuidosRequest
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As pesquisaExpedienteDistribuidosResponse = CType(Me,ExpedienteRNImpl).pesquisaExpedienteDistribuidos(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisaExpediente(ByVal request As pesquisaExpedienteRequest) As pesquisaExpedienteResponse Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.pesquisaExpediente
            Return MyBase.Channel.pesquisaExpediente(request)
        End Function

        ''' <summary>
        ''' Same shape and argument mapping as pesquisaExpedienteDistribuidos, but sent to the
        ''' separate pesquisaExpediente operation with its own request and response types.
        ''' </summary>
        Public Function pesquisaExpediente(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista) As expedienteED()
            Dim inValue As pesquisaExpedienteRequest = New pesquisaExpedienteRequest
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As pesquisaExpedienteResponse = CType(Me,ExpedienteRNImpl).pesquisaExpediente(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Contract implementation for validaDistrParaMesmaEquipeOuFiscal; it forwards to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_validaDistrParaMesmaEquipeOuFiscal(ByVal request As validaDistrParaMesmaEquipeOuFiscalRequest) As validaDistrParaMesmaEquipeOuFiscalResponse Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.validaDistrParaMesmaEquipeOuFiscal
            Return MyBase.Channel.validaDistrParaMesmaEquipeOuFiscal(request)
        End Function

        ''' <summary>
        ''' Sends a distribution record and returns the array of expedientes from the reply, passed
        ''' back exactly as deserialized.
        ''' </summary>
        Public Function validaDistrParaMesmaEquipeOuFiscal(ByVal arg0 As distribuicaoExpedienteED) As expedienteED()
            Dim inValue As validaDistrParaMesmaEquipeOuFiscalRequest = New validaDistrParaMesmaEquipeOuFiscalRequest
            inValue.arg0 = arg0
            Dim retVal As validaDistrParaMesmaEquipeOuFiscalResponse = CType(Me,ExpedienteRNImpl).validaDistrParaMesmaEquipeOuFiscal(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_distribuirExpediente(ByVal request As distribuirExpedienteRequest) As distribuirExpedienteResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.distribuirExpediente
            Return MyBase.Channel.distribuirExpediente(request)
        End Function

        ''' <summary>
        ''' One-way in effect: the reply carries no data. Completion or a thrown fault is the only
        ''' result the caller sees.
        ''' </summary>
        Public Sub distribuirExpediente(ByVal arg0 As distribuicaoExpedienteED)
            Dim inValue As distribuirExpedienteRequest = New distribuirExpedienteRequest
            inValue.arg0 = arg0
            Dim retVal As distribuirExpedienteResponse1 = CType(Me,ExpedienteRNImpl).distribuirExpediente(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_devolverExpedienteFiscal(ByVal request As devolverExpedienteFiscalRequest) As devolverExpedienteFiscalResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.devolverExpedienteFiscal
            Return MyBase.Channel.devolverExpedienteFiscal(request)
        End Function

        ''' <summary>
        ''' Takes the same distribuicaoExpedienteED type as distribuirExpediente and
        ''' devolverExpedienteCoordenador. Only the operation that is called decides which action
        ''' the service performs on it.
        ''' </summary>
        Public Sub devolverExpedienteFiscal(ByVal arg0 As distribuicaoExpedienteED)
            Dim inValue As devolverExpedienteFiscalRequest = New devolverExpedienteFiscalRequest
            inValue.arg0 = arg0
            Dim retVal As devolverExpedienteFiscalResponse1 = CType(Me,ExpedienteRNImpl).devolverExpedienteFiscal(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_devolverExpedienteCoordenador(ByVal request As devolverExpedienteCoordenadorRequest) As devolverExpedienteCoordenadorResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.devolverExpedienteCoordenador
            Return MyBase.Channel.devolverExpedienteCoordenador(request)
        End Function

        ''' <summary>
        ''' Wraps the distribution record and sends it to devolverExpedienteCoordenador; the empty
        ''' response is discarded.
        ''' </summary>
        Public Sub devolverExpedienteCoordenador(ByVal arg0 As distribuicaoExpedienteED)
            Dim inValue As devolverExpedienteCoordenadorRequest = New devolverExpedienteCoordenadorRequest
            inValue.arg0 = arg0
            Dim retVal As devolverExpedienteCoordenadorResponse1 = CType(Me,ExpedienteRNImpl).devolverExpedienteCoordenador(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_cancelarExpediente(ByVal request As cancelarExpedienteRequest) As cancelarExpedienteResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.cancelarExpediente
            Return MyBase.Channel.cancelarExpediente(request)
        End Function

        ''' <summary>
        ''' The only operation in this client whose argument is a cancelamentoExpedienteED. It
        ''' follows the same wrap, send and discard pattern as the other Sub operations.
        ''' </summary>
        Public Sub cancelarExpediente(ByVal arg0 As cancelamentoExpedienteED)
            Dim inValue As cancelarExpedienteRequest = New cancelarExpedienteRequest
            inValue.arg0 = arg0
            Dim retVal As cancelarExpedienteResponse1 = CType(Me,ExpedienteRNImpl).cancelarExpediente(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_validaExistenciaDistrExpFiscal(ByVal request As validaExistenciaDistrExpFiscalRequest) As validaExistenciaDistrExpFiscalResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.validaExistenciaDistrExpFiscal
            Return MyBase.Channel.validaExistenciaDistrExpFiscal(request)
        End Function

        ''' <summary>
        ''' Returns a distribuicaoExpedienteED taken from the reply rather than a Boolean, so the
        ''' outcome of the check is carried inside the returned record.
        ''' </summary>
        Public Function validaExistenciaDistrExpFiscal(ByVal arg0 As distribuicaoExpedienteED) As distribuicaoExpedienteED
            Dim inValue As validaExistenciaDistrExpFiscalRequest = New validaExistenciaDistrExpFiscalRequest
            inValue.arg0 = arg0
            Dim retVal As validaExistenciaDistrExpFiscalResponse1 = CType(Me,ExpedienteRNImpl).validaExistenciaDistrExpFiscal(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_alteraDthRecebimentoDistribuicao(ByVal request As alteraDthRecebimentoDistribuicaoRequest) As alteraDthRecebimentoDistribuicaoResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.alteraDthRecebimentoDistribuicao
            Return MyBase.Channel.alteraDthRecebimentoDistribuicao(request)
        End Function

        ''' <summary>
        ''' Sends the distribution record through the message contract defined at the top of this
        ''' namespace. The response has no members, so nothing is returned.
        ''' </summary>
        Public Sub alteraDthRecebimentoDistribuicao(ByVal arg0 As distribuicaoExpedienteED)
            Dim inValue As alteraDthRecebimentoDistribuicaoRequest = New alteraDthRecebimentoDistribuicaoRequest
            inValue.arg0 = arg0
            Dim retVal As alteraDthRecebimentoDistribuicaoResponse1 = CType(Me,ExpedienteRNImpl).alteraDthRecebimentoDistribuicao(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExpedienteWS_ExpedienteRNImpl_existeExpedientePendenciaApontamento(ByVal request As existeExpedientePendenciaApontamentoRequest) As existeExpedientePendenciaApontamentoResponse1 Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.existeExpedientePendenciaApontamento
            Return MyBase.Channel.existeExpedientePendenciaApontamento(request)
        End Function

        ''' <summary>
        ''' Builds the request with the history record and returns the Boolean read from the
        ''' response's return field.
        ''' </summary>
        Public Function existeExpedientePendenciaApontamento(ByVal arg0 As historicoFiscalizacaoED) As Boolean
            Dim inValue As existeExpedientePendenciaApontamentoRequest = New existeExpedientePendenciaApontamentoRequest
            inValue.arg0 = arg0
            Dim retVal As existeExpedientePendenciaApontamentoResponse1 = CType(Me,ExpedienteRNImpl).existeExpedientePendenciaApontamento(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Keeps the contract's own name, like lista. It is told apart from the convenience
        ''' overload below only by taking a single listaExpedientesCredenciadoPorTipoRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaExpedientesCredenciadoPorTipo(ByVal request As listaExpedientesCredenciadoPorTipoRequest) As listaExpedientesCredenciadoPorTipoResponse Implements ZALRIVO.ExpedienteWS.ExpedienteRNImpl.listaExpedientesCredenciadoPorTipo
            Return MyBase.Channel.listaExpedientesCredenciadoPorTipo(request)
        End Function

        ''' <summary>
        ''' Passes arg1 into the request as the same array reference. Each element is then
        ''' serialized as a separate repeated arg1 element, as in the request class above.
        ''' </summary>
        Public Function listaExpedientesCredenciadoPorTipo(ByVal arg0 As expedienteED, ByVal arg1() As codGddSituacaoExpedienteEnum) As expedienteED()
            Dim inValue As listaExpedientesCredenciadoPorTipoRequest = New listaExpedientesCredenciadoPorTipoRequest
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Without the interface cast, this line would still resolve to the request-typed
            ' overload, since the argument type matches it and not this method.
            Dim retVal As listaExpedientesCredenciadoPorTipoResponse = CType(Me,ExpedienteRNImpl).listaExpedientesCredenciadoPorTipo(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
