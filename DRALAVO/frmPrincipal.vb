''' <summary>Main window: an MDI container whose menu opens each entry point of the program.</summary>
Public Class frmPrincipal
    Inherits Form

    Public ReadOnly mnuPrincipal As New MenuStrip()
    ''' <summary>
    ''' Every item built in the constructor hangs under this single "Telas" drop-down.
    ''' </summary>
    Public ReadOnly mnuTelas As New ToolStripMenuItem("Telas")

    Public Sub New()
        Me.Text = "DRALAVO / ZALRIVO"
        Me.IsMdiContainer = True
        Me.WindowState = FormWindowState.Maximized
        ' Setting MainMenuStrip as well as adding the strip to Controls lets menus of MDI children
        ' merge into it.
        Me.MainMenuStrip = mnuPrincipal
        mnuPrincipal.Items.Add(mnuTelas)
        Me.Controls.Add(mnuPrincipal)
        ' Each item receives a lambda, so the screen is built only when the item is clicked, and a
        ' new instance is built on every click.
        AddItem("Consulta registro de contrato", Sub() PRInfraStr.Util.FunGen.ShowForm(New frmContratoConsultaRegistro()))
        AddItem("Pesquisa credenciado", Sub() PesquisaCredenciado(Function(f) f.CarregaForm(Todos)))
        AddItem("Pesquisa credenciado em histórico", Sub() PesquisaCredenciado(Function(f) f.CarregaForm("CONSHIST", Todos)))
        AddItem("Pesquisa credenciado em processo administrativo", Sub() PesquisaCredenciado(Function(f) f.CarregaForm("CONS-PROC-ADM", Todos)))
        ' The same search, restricted by enSomenteDespachante.
        AddItem("Pesquisa despachante", Sub() PesquisaCredenciado(Function(f) f.CarregaForm(ZALRIVO.frmPesquisaCredenciado.enTipoPesquisaProfissional.enSomenteDespachante)))
        AddItem("Fiscalização", Sub()
                                    ' Val reads the leading number of the text, so "123abc" gives
                                    ' 123. Empty, cancelled or non-numeric input gives 0 and opens
                                    ' nothing. A number beyond Integer range makes CInt throw,
                                    ' which Executa reports.
                                    Dim nro As Integer = CInt(Val(InputBox("Número da fiscalização:", "Fiscalização")))
                                    If nro <> 0 Then AbreFiscalizacao(nro)
                                End Sub)
        AddItem("Mídia", Sub() MostraFilho(Midia()))
        ' Hospeda puts the bare selector in a plain window so it can be an MDI child. The three
        ' fiscal items differ only in the properties set on prSelecionaFiscal.
        AddItem("Fiscal", Sub() MostraFilho(Hospeda("Fiscal", New ZALRIVO.prSelecionaFiscal())))
        AddItem("Fiscais disponíveis", Sub() MostraFilho(Hospeda("Fiscais disponíveis", New ZALRIVO.prSelecionaFiscal() With {.ListarSomenteDisponiveis = True, .PrimeiraLinhaEmBranco = True})))
        AddItem("Fiscais disponíveis para equipe", Sub() MostraFilho(Hospeda("Fiscais disponíveis para equipe", New ZALRIVO.prSelecionaFiscal() With {.ListarSomenteDisponiveisEquipe = True, .PrimeiraLinhaEmBranco = True})))
        AddItem("Tipo de credenciado", Sub()
                                           Dim tipo As New ZALRIVO.prTipoCredenciado()
                                           Dim host = Hospeda("Tipo de credenciado", tipo)
                                           ' The button sits 30 pixels down so it does not cover
                                           ' the control placed in the window.
                                           Dim pesquisar As New Button With {.Text = "Pesquisar", .Location = New Point(0, 30)}
                                           ' This handler calls Executa itself because the click
                                           ' happens after the menu action's own Executa has
                                           ' returned. The combo's SelectedItem is read at click
                                           ' time, not when the window opened.
                                           AddHandler pesquisar.Click, Sub() Executa(Sub() PesquisaCredenciado(Function(f) f.CarregaForm("", tipo.cmbTipoCredenciado.SelectedItem, Todos)))
                                           host.Controls.Add(pesquisar)
                                           MostraFilho(host)
                                       End Sub)
    End Sub

    ''' <summary>Adds one item to the menu; each handler creates the real screen.</summary>
    Private Sub AddItem(texto As String, acao As Action)
        ' The image argument is Nothing. Wrapping the action in Executa means an exception in any
        ' screen builder is reported and the menu keeps working.
        mnuTelas.DropDownItems.Add(texto, Nothing, Sub(s, e) Executa(acao))
    End Sub

    ''' <summary>Runs what an item or button does; an error is shown as the screens show theirs, and the program goes on.</summary>
    Private Shared Sub Executa(acao As Action)
        Try
            acao()
        Catch ex As Exception
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Const Todos = ZALRIVO.frmPesquisaCredenciado.enTipoPesquisaProfissional.enTodosProfissionais

    ''' <summary>Pesquisa um credenciado com a carga dada (uma das sobrecargas de CarregaForm) e mostra qual voltou.</summary>
    Private Sub PesquisaCredenciado(carga As Func(Of ZALRIVO.frmPesquisaCredenciado, ZALRIVO.FiscalizacaoWS.fiscalizacaoED))
        ' Each call uses a fresh search form. The carga function both loads it and returns the
        ' chosen record, and Nothing means no choice, which ends the method without a message.
        Dim oFisc = carga(New ZALRIVO.frmPesquisaCredenciado())
        If oFisc Is Nothing Then Return
        ' Without credenciadoED the professional record is read instead. A result with neither set
        ' throws, and Executa reports it.
        If oFisc.credenciadoED IsNot Nothing Then
            MsgBox("Credenciado: " & oFisc.credenciadoED.k200CodCliente & " - " & oFisc.credenciadoED.k200NomeAbrev)
        Else
            MsgBox("Credenciado: " & oFisc.credenciadoProfissionalED.k205Nome)
        End If
    End Sub

    ''' <summary>Lê a fiscalização pelo serviço e mostra os seus destinos e o histórico do credenciado.</summary>
    Public Function AbreFiscalizacao(nroIntFiscalizacao As Integer) As Form
        ' Each call builds its own client from the shared binding and the "Fiscalizacao" address.
        ' gSubSetaDadosSessao must run before consulta so the session headers are attached to the
        ' request.
        Dim oWS As New ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImplClient(ZALRIVO.CCafGen.GetBind, ZALRIVO.CCafGen.GetEndpointAddress("Fiscalizacao"))
        ZALRIVO.CCafGen.gSubSetaDadosSessao(oWS)
        ' nroIntFiscalizacaoSpecified must be True, or the XML serializer leaves the number out of
        ' the request.
        Dim oFisc As New ZALRIVO.FiscalizacaoWS.fiscalizacaoED With {.nroIntFiscalizacao = nroIntFiscalizacao, .nroIntFiscalizacaoSpecified = True}
        oFisc = oWS.consulta(oFisc)
        If oFisc Is Nothing Then
            MsgBox("Fiscalização não encontrada.", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        ' WrapContents False keeps the two detail controls in one top-down column, and AutoScroll
        ' adds a scrollbar when they do not fit.
        Dim painel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        painel.Controls.Add(New ZALRIVO.frmDetalhesDestinoFisc(oFisc))
        painel.Controls.Add(New ZALRIVO.frmHistoricoOnline(oFisc))
        Dim host As New Form With {.Text = "Fiscalização " & nroIntFiscalizacao, .Size = New Size(900, 700)}
        host.Controls.Add(painel)
        MostraFilho(host)
        ' The host window is returned for callers. The menu item ignores it.
        Return host
    End Function

    ''' <summary>A tela de mídia com a parte do hospedeiro: Salvar valida e, sem falta, fecha e mostra o tipo e os arquivos
    ''' escolhidos; Cancelar fecha; Excluir (botão ou menu de contexto) esvazia a lista de arquivos; Abrir mídia abre cada
    ''' arquivo listado.</summary>
    Private Shared Function Midia() As Form
        Dim f As New ZALRIVO.frmMidiaLista()
        ' Assigning menuContexto makes right-click show it. Its ExcluirClick and AbrirMidiaClick
        ' events are routed to the buttons further down.
        f.ContextMenuStrip = f.menuContexto
        AddHandler f.PrOkCancelarAjuda1.OKClick, Sub()
                                                    Dim falta = f.ValidaCampos()
                                                    If falta <> "" Then
                                                        MsgBox(falta, MsgBoxStyle.Exclamation)
                                                        Return
                                                    End If
                                                    ' The choice is read before Close, while the
                                                    ' controls are still live, so the message can show
                                                    ' it after the window is gone.
                                                    Dim escolha = "Mídia: " & f.cmbTipoMidia.Text & vbNewLine & f.txtMidia.Text
                                                    f.Close()
                                                    MsgBox(escolha)
                                                End Sub
        AddHandler f.PrOkCancelarAjuda1.CancelarClick, Sub() f.Close()
        AddHandler f.btnExcluir.Click, Sub() f.txtMidia.Text = ""
        AddHandler f.btnAbrirMidia.Click, Sub() Executa(Sub()
                                                            ' Each non-empty line of txtMidia is taken as a path
                                                            ' and opened with its associated program. The first
                                                            ' failure stops the loop and is reported by Executa.
                                                            For Each arquivo In f.txtMidia.Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
                                                                Process.Start(arquivo)
                                                            Next
                                                        End Sub)
        ' The context-menu events reuse the buttons through PerformClick, so both paths share one
        ' handler each.
        AddHandler f.ExcluirClick, Sub() f.btnExcluir.PerformClick()
        AddHandler f.AbrirMidiaClick, Sub() f.btnAbrirMidia.PerformClick()
        Return f
    End Function

    ''' <summary>Um formulário simples com o controle.</summary>
    Private Shared Function Hospeda(titulo As String, controle As Control) As Form
        ' The control keeps its own location and size, and the fixed 500x150 window is not resized
        ' to fit it.
        Dim host As New Form With {.Text = titulo, .Size = New Size(500, 150)}
        host.Controls.Add(controle)
        Return host
    End Function

    Private Sub MostraFilho(filho As Form)
        ' MdiParent must be set before Show so the child opens inside the main window.
        filho.MdiParent = Me
        filho.Show()
    End Sub

End Class
