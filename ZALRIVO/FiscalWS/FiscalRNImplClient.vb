Option Strict Off
Option Explicit On

Namespace FiscalWS
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class FiscalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.FiscalWS.FiscalRNImpl)
        Implements ZALRIVO.FiscalWS.FiscalRNImpl
        
        ''' <summary>
        ''' Binding and address are passed in, so this constructor reads no endpoint configuration.
        ''' ClientBase creates the channel when Channel is first used.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides these raw message methods from IntelliSense by default.
        ''' Each one forwards the request unchanged to the shared channel and returns the reply
        ''' object as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function altera(ByVal request As ZALRIVO.FiscalWS.alteraRequest) As ZALRIVO.FiscalWS.alteraResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.altera
            ' All calls go through the one channel of this client. Once that channel faults, later
            ' calls fail until a new client is created.
            Return MyBase.Channel.altera(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getEquipeED(ByVal request As ZALRIVO.FiscalWS.getEquipeEDRequest) As ZALRIVO.FiscalWS.getEquipeEDResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.getEquipeED
            Return MyBase.Channel.getEquipeED(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consulta(ByVal request As ZALRIVO.FiscalWS.consultaRequest) As ZALRIVO.FiscalWS.consultaResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' excluiLista and exclui take their own request and reply wrappers. Neither has an
        ''' unwrapping overload here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function excluiLista(ByVal request As ZALRIVO.FiscalWS.excluiListaRequest) As ZALRIVO.FiscalWS.excluiListaResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exclui(ByVal request As ZALRIVO.FiscalWS.excluiRequest) As ZALRIVO.FiscalWS.excluiResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inclui(ByVal request As ZALRIVO.FiscalWS.incluiRequest) As ZALRIVO.FiscalWS.incluiResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALRIVO.FiscalWS.listaRequest) As ZALRIVO.FiscalWS.listaResponse Implements ZALRIVO.FiscalWS.FiscalRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' This overload builds the request itself. For example, lista(f, p) sends a lista element
        ''' with arg0 = f and arg1 = p and returns the reply's return array.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALRIVO.FiscalWS.fiscalED, ByVal arg1 As ZALRIVO.FiscalWS.propriedadesLista) As ZALRIVO.FiscalWS.fiscalED()
            Dim inValue As ZALRIVO.FiscalWS.listaRequest = New ZALRIVO.FiscalWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast routes the call through the interface member, which the request-taking
            ' lista above implements.
            Dim retVal As ZALRIVO.FiscalWS.listaResponse = CType(Me, ZALRIVO.FiscalWS.FiscalRNImpl).lista(inValue)
            ' The array is handed back as is, with no check for Nothing.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaFiscaisDisponiveis(ByVal request As ZALRIVO.FiscalWS.listaFiscaisDisponiveisRequest) As ZALRIVO.FiscalWS.listaFiscaisDisponiveisResponse Implements ZALRIVO.FiscalWS.FiscalRNImpl.listaFiscaisDisponiveis
            Return MyBase.Channel.listaFiscaisDisponiveis(request)
        End Function
        
        ''' <summary>
        ''' Same build, cast and unwrap steps as lista, with the listaFiscaisDisponiveis wrappers.
        ''' </summary>
        Public Function listaFiscaisDisponiveis(ByVal arg0 As ZALRIVO.FiscalWS.fiscalED, ByVal arg1 As ZALRIVO.FiscalWS.propriedadesLista) As ZALRIVO.FiscalWS.fiscalED()
            Dim inValue As ZALRIVO.FiscalWS.listaFiscaisDisponiveisRequest = New ZALRIVO.FiscalWS.listaFiscaisDisponiveisRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Going through the interface reaches the Advanced method above and its channel call.
            Dim retVal As ZALRIVO.FiscalWS.listaFiscaisDisponiveisResponse = CType(Me, ZALRIVO.FiscalWS.FiscalRNImpl).listaFiscaisDisponiveis(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaFiscaisDisponiveisParaEquipe(ByVal request As ZALRIVO.FiscalWS.listaFiscaisDisponiveisParaEquipeRequest) As ZALRIVO.FiscalWS.listaFiscaisDisponiveisParaEquipeResponse Implements ZALRIVO.FiscalWS.FiscalRNImpl.listaFiscaisDisponiveisParaEquipe
            Return MyBase.Channel.listaFiscaisDisponiveisParaEquipe(request)
        End Function
        
        ''' <summary>
        ''' Same pattern again, for the available-for-team listing. Arguments go in as arg0 and arg1
        ''' in that order.
        ''' </summary>
        Public Function listaFiscaisDisponiveisParaEquipe(ByVal arg0 As ZALRIVO.FiscalWS.fiscalED, ByVal arg1 As ZALRIVO.FiscalWS.propriedadesLista) As ZALRIVO.FiscalWS.fiscalED()
            Dim inValue As ZALRIVO.FiscalWS.listaFiscaisDisponiveisParaEquipeRequest = New ZALRIVO.FiscalWS.listaFiscaisDisponiveisParaEquipeRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.FiscalWS.listaFiscaisDisponiveisParaEquipeResponse = CType(Me, ZALRIVO.FiscalWS.FiscalRNImpl).listaFiscaisDisponiveisParaEquipe(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' listaFiscaisNaoAfastados has no unwrapping overload. Callers build the request and read
        ''' the response object themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaFiscaisNaoAfastados(ByVal request As ZALRIVO.FiscalWS.listaFiscaisNaoAfastadosRequest) As ZALRIVO.FiscalWS.listaFiscaisNaoAfastadosResponse Implements ZALRIVO.FiscalWS.FiscalRNImpl.listaFiscaisNaoAfastados
            Return MyBase.Channel.listaFiscaisNaoAfastados(request)
        End Function
        
        ''' <summary>
        ''' consultaFiscalDisponivel is likewise exposed only in its raw request and reply form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaFiscalDisponivel(ByVal request As ZALRIVO.FiscalWS.consultaFiscalDisponivelRequest) As ZALRIVO.FiscalWS.consultaFiscalDisponivelResponse1 Implements ZALRIVO.FiscalWS.FiscalRNImpl.consultaFiscalDisponivel
            Return MyBase.Channel.consultaFiscalDisponivel(request)
        End Function
    End Class
End Namespace
