' Exposes the remote historical inspection-record service as a client proxy that talks over the
' channel of a System.ServiceModel ClientBase. Each service operation appears twice: an interface
' implementation that hands a wrapped request message straight to the channel, and a public
' convenience method that takes plain arguments. The convenience method copies its arguments into
' a new request object, calls the interface implementation through a cast of Me, and returns the
' response's return field. The constructors choose how the endpoint, binding and address are
' resolved, and every later call uses the channel that ClientBase builds from that choice.
Namespace HistoricoFiscalizacaoWS
    
    ''' <summary>
    ''' One instance owns one channel from ClientBase, so all operations called on it share that
    ''' endpoint and its communication state. As with any ClientBase, a faulted instance stays
    ''' unusable and must be aborted and replaced rather than reused.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class HistoricoFiscalizacaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl)
        Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl
        
        ''' <summary>
        ''' Resolves the endpoint for the HistoricoFiscalizacaoRNImpl contract from application
        ''' configuration; ClientBase throws if configuration holds no endpoint, or more than one,
        ''' for that contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration endpoint element whose name matches endpointConfigurationName,
        ''' so several endpoints for the same contract can live side by side in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration element but replaces its address
        ''' with remoteAddress, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies an already built EndpointAddress,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely; binding and address must both be supplied and
        ''' compatible, because nothing is read from the config file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for altera, hidden from IntelliSense by the Advanced attribute;
        ''' it passes the request message to the channel unchanged, and service faults or transport
        ''' errors surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_altera(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.alteraRequest) As ZALRIVO.HistoricoFiscalizacaoWS.alteraResponse1 Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 to the service for altera and gives the caller no result, so a caller learns
        ''' of a failure only from an exception thrown by the call.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED)
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.alteraRequest = New ZALRIVO.HistoricoFiscalizacaoWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast to the interface is needed because the channel-calling method above is
            ' implemented under a longer name; calling altera on the interface reaches it, while
            ' calling altera on Me would resolve to this Sub.
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.alteraResponse1 = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes a consultaSimplesRequest to the channel unchanged and returns the whole response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_consultaSimples(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.consultaSimplesRequest) As ZALRIVO.HistoricoFiscalizacaoWS.consultaSimplesResponse1 Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single record argument, sends it through the interface implementation and
        ''' returns the one record the service answers with.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.consultaSimplesRequest = New ZALRIVO.HistoricoFiscalizacaoWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.consultaSimplesResponse1 = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).consultaSimples(inValue)
            ' The brackets escape the keyword Return so the response field of that name can be
            ' read.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes a consultaRequest to the channel unchanged, like the other interface
        ''' implementations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_consulta(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.consultaRequest) As ZALRIVO.HistoricoFiscalizacaoWS.consultaResponse1 Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Same wrap-call-unwrap path as consultaSimples, but through the consulta operation; both
        ''' send and receive a historicoFiscalizacaoED.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.consultaRequest = New ZALRIVO.HistoricoFiscalizacaoWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.consultaResponse1 = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The response type here has no numeric suffix, unlike most other operations, so changes
        ''' to these wrapper types must keep each name matching the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_getNroFiscalizacaoDistinct(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.getNroFiscalizacaoDistinctRequest) As ZALRIVO.HistoricoFiscalizacaoWS.getNroFiscalizacaoDistinctResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.getNroFiscalizacaoDistinct
            Return MyBase.Channel.getNroFiscalizacaoDistinct(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer array held in the response's return field rather than a record, so
        ''' callers get numbers only and need another call for the full records.
        ''' </summary>
        Public Function getNroFiscalizacaoDistinct(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As Integer()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.getNroFiscalizacaoDistinctRequest = New ZALRIVO.HistoricoFiscalizacaoWS.getNroFiscalizacaoDistinctRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.getNroFiscalizacaoDistinctResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).getNroFiscalizacaoDistinct(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes an incluiRequest to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_inclui(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.incluiRequest) As ZALRIVO.HistoricoFiscalizacaoWS.incluiResponse1 Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends the new record and returns the record the service sends back, which callers should
        ''' use instead of arg0 for any values the service filled in.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.incluiRequest = New ZALRIVO.HistoricoFiscalizacaoWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.incluiResponse1 = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This interface implementation keeps the name lista, so it overloads the public lista
        ''' below; a call with a listaRequest binds here and goes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Takes the filter record and a propriedadesLista, both copied into one listaRequest, and
        ''' returns the array from the response's return field.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED, ByVal arg1 As ZALRIVO.HistoricoFiscalizacaoWS.propriedadesLista) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The interface cast is required here too: since both overloads are named lista, the
            ' cast makes sure the call lands on the channel-calling implementation and not back on
            ' this two-argument form.
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Overloaded by name with the two-argument listaHistFiscalizacao below; a
        ''' listaHistFiscalizacaoRequest argument selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaHistFiscalizacao(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaHistFiscalizacaoRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaHistFiscalizacaoResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.listaHistFiscalizacao
            Return MyBase.Channel.listaHistFiscalizacao(request)
        End Function
        
        ''' <summary>
        ''' Same two-argument shape and result type as lista, but sent through the
        ''' listaHistFiscalizacao operation.
        ''' </summary>
        Public Function listaHistFiscalizacao(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED, ByVal arg1 As ZALRIVO.HistoricoFiscalizacaoWS.propriedadesLista) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaHistFiscalizacaoRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaHistFiscalizacaoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaHistFiscalizacaoResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).listaHistFiscalizacao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes a consultaPorNroIntFiscalizacaoRequest to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_consultaPorNroIntFiscalizacao(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.consultaPorNroIntFiscalizacaoRequest) As ZALRIVO.HistoricoFiscalizacaoWS.consultaPorNroIntFiscalizacaoResponse1 Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.consultaPorNroIntFiscalizacao
            Return MyBase.Channel.consultaPorNroIntFiscalizacao(request)
        End Function
        
        ''' <summary>
        ''' Single-record lookup following the same path as consulta, through its own operation and
        ''' request type.
        ''' </summary>
        Public Function consultaPorNroIntFiscalizacao(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.consultaPorNroIntFiscalizacaoRequest = New ZALRIVO.HistoricoFiscalizacaoWS.consultaPorNroIntFiscalizacaoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.consultaPorNroIntFiscalizacaoResponse1 = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).consultaPorNroIntFiscalizacao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes a listaPorTipoDestinoPendenciaRequest to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_listaPorTipoDestinoPendencia(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaPorTipoDestinoPendenciaRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaPorTipoDestinoPendenciaResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.listaPorTipoDestinoPendencia
            Return MyBase.Channel.listaPorTipoDestinoPendencia(request)
        End Function
        
        ''' <summary>
        ''' Unlike lista it takes no propriedadesLista, so only the fields of arg0 travel with the
        ''' request.
        ''' </summary>
        Public Function listaPorTipoDestinoPendencia(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaPorTipoDestinoPendenciaRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaPorTipoDestinoPendenciaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaPorTipoDestinoPendenciaResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).listaPorTipoDestinoPendencia(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes a listaCargaHistoricoFiscalizacaoRequest to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricoFiscalizacaoWS_HistoricoFiscalizacaoRNImpl_listaCargaHistoricoFiscalizacao(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaCargaHistoricoFiscalizacaoRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaCargaHistoricoFiscalizacaoResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.listaCargaHistoricoFiscalizacao
            Return MyBase.Channel.listaCargaHistoricoFiscalizacao(request)
        End Function
        
        ''' <summary>
        ''' One-argument list operation like listaPorTipoDestinoPendencia, returning the array from
        ''' the response's return field.
        ''' </summary>
        Public Function listaCargaHistoricoFiscalizacao(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED) As ZALRIVO.HistoricoFiscalizacaoWS.historicoFiscalizacaoED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaCargaHistoricoFiscalizacaoRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaCargaHistoricoFiscalizacaoRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaCargaHistoricoFiscalizacaoResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).listaCargaHistoricoFiscalizacao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Overloaded by name with the two-argument form below; a listaHistoricoCredenciadoRequest
        ''' argument binds here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaHistoricoCredenciado(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoCredenciadoRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoCredenciadoResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.listaHistoricoCredenciado
            Return MyBase.Channel.listaHistoricoCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Works with consultaHistoricoFiscED instead of historicoFiscalizacaoED for both the
        ''' filter and the returned array, so its results are not interchangeable with those of the
        ''' other list methods.
        ''' </summary>
        Public Function listaHistoricoCredenciado(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.consultaHistoricoFiscED, ByVal arg1 As ZALRIVO.HistoricoFiscalizacaoWS.propriedadesLista) As ZALRIVO.HistoricoFiscalizacaoWS.consultaHistoricoFiscED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoCredenciadoRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoCredenciadoResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).listaHistoricoCredenciado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Overloaded by name with the two-argument form below; a
        ''' listaHistoricoReincidenteCredenciadoRequest argument binds here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaHistoricoReincidenteCredenciado(ByVal request As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoReincidenteCredenciadoRequest) As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoReincidenteCredenciadoResponse Implements ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl.listaHistoricoReincidenteCredenciado
            Return MyBase.Channel.listaHistoricoReincidenteCredenciado(request)
        End Function
        
        ''' <summary>
        ''' Uses historicoReincidenteED for both filter and result, with a propriedadesLista carried
        ''' in the same request as for the other paged list calls.
        ''' </summary>
        Public Function listaHistoricoReincidenteCredenciado(ByVal arg0 As ZALRIVO.HistoricoFiscalizacaoWS.historicoReincidenteED, ByVal arg1 As ZALRIVO.HistoricoFiscalizacaoWS.propriedadesLista) As ZALRIVO.HistoricoFiscalizacaoWS.historicoReincidenteED()
            Dim inValue As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoReincidenteCredenciadoRequest = New ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoReincidenteCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.HistoricoFiscalizacaoWS.listaHistoricoReincidenteCredenciadoResponse = CType(Me,ZALRIVO.HistoricoFiscalizacaoWS.HistoricoFiscalizacaoRNImpl).listaHistoricoReincidenteCredenciado(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
