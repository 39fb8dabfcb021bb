''' <summary>Main window: an MDI container whose menu opens each entry point of the program.</summary>
Public Class frmPrincipal
    Inherits Form

    Public ReadOnly mnuPrincipal As New MenuStrip()
    Public ReadOnly mnuTelas As New ToolStripMenuItem("Telas")

    Public Sub New()
        Me.Text = "DRALAVO / ZALRIVO"
        Me.IsMdiContainer = True
        Me.WindowState = FormWindowState.Maximized
        Me.MainMenuStrip = mnuPrincipal
        mnuPrincipal.Items.Add(mnuTelas)
        Me.Controls.Add(mnuPrincipal)
        AddItem("Consulta registro de contrato", Sub() PRInfraStr.Util.FunGen.ShowForm(New frmContratoConsultaRegistro()))
        AddItem("Pesquisa credenciado", AddressOf PesquisaCredenciado)
        AddItem("Fiscalização", Sub()
                                    Dim nro As Integer = CInt(Val(InputBox("Número da fiscalização:", "Fiscalização")))
                                    If nro <> 0 Then AbreFiscalizacao(nro)
                                End Sub)
        AddItem("Mídia", Sub() MostraFilho(New ZALRIVO.frmMidiaLista()))
        AddItem("Fiscal", Sub() MostraFilho(Hospeda("Fiscal", New ZALRIVO.prSelecionaFiscal())))
        AddItem("Tipo de credenciado", Sub() MostraFilho(Hospeda("Tipo de credenciado", New ZALRIVO.prTipoCredenciado())))
    End Sub

    ''' <summary>Adds one item to the menu; each handler creates the real screen.</summary>
    Private Sub AddItem(texto As String, acao As Action)
        mnuTelas.DropDownItems.Add(texto, Nothing, Sub(s, e) acao())
    End Sub

    ''' <summary>Pesquisa um credenciado e mostra qual voltou.</summary>
    Private Sub PesquisaCredenciado()
        Dim oFisc = New ZALRIVO.frmPesquisaCredenciado().CarregaForm(ZALRIVO.frmPesquisaCredenciado.enTipoPesquisaProfissional.enTodosProfissionais)
        If oFisc Is Nothing Then Return
        If oFisc.credenciadoED IsNot Nothing Then
            MsgBox("Credenciado: " & oFisc.credenciadoED.k200CodCliente & " - " & oFisc.credenciadoED.k200NomeAbrev)
        Else
            MsgBox("Credenciado: " & oFisc.credenciadoProfissionalED.k205Nome)
        End If
    End Sub

    ''' <summary>Lê a fiscalização pelo serviço e mostra os seus destinos e o histórico do credenciado.</summary>
    Public Function AbreFiscalizacao(nroIntFiscalizacao As Integer) As Form
        Dim oWS As New ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImplClient(ZALRIVO.CCafGen.GetBind, ZALRIVO.CCafGen.GetEndpointAddress("Fiscalizacao"))
        ZALRIVO.CCafGen.gSubSetaDadosSessao(oWS)
        Dim oFisc As New ZALRIVO.FiscalizacaoWS.fiscalizacaoED With {.nroIntFiscalizacao = nroIntFiscalizacao, .nroIntFiscalizacaoSpecified = True}
        oFisc = oWS.consulta(oFisc)
        If oFisc Is Nothing Then
            MsgBox("Fiscalização não encontrada.", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        Dim painel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        painel.Controls.Add(New ZALRIVO.frmDetalhesDestinoFisc(oFisc))
        painel.Controls.Add(New ZALRIVO.frmHistoricoOnline(oFisc))
        Dim host As New Form With {.Text = "Fiscalização " & nroIntFiscalizacao, .Size = New Size(900, 700)}
        host.Controls.Add(painel)
        MostraFilho(host)
        Return host
    End Function

    ''' <summary>Um formulário simples com o controle.</summary>
    Private Shared Function Hospeda(titulo As String, controle As Control) As Form
        Dim host As New Form With {.Text = titulo, .Size = New Size(500, 150)}
        host.Controls.Add(controle)
        Return host
    End Function

    Private Sub MostraFilho(filho As Form)
        filho.MdiParent = Me
        filho.Show()
    End Sub

End Class
