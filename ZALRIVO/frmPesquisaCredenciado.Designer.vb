<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaCredenciado
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColunaED13 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED4 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED5 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisaCredenciado))
        Dim ColunaED1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED2 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED3 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED6 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.TabPesquisa = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.prTipoCredenciado = New PRD1LibNET.prCombo
        Me.cmbMunicipioC = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNomeFantasia = New PRD1LibNET.prTextBox
        Me.txtCodCreden = New PRD1LibNET.prTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtCPF = New System.Windows.Forms.MaskedTextBox
        Me.cmbMunicipioP = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtNome = New PRD1LibNET.prTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtIdentidade = New System.Windows.Forms.MaskedTextBox
        Me.cmbUF = New PRD1LibNET.prUF
        Me.Label12 = New System.Windows.Forms.Label
        Me.prLista = New PRD1LibNET.prLista
        Me.TabPesquisa.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPesquisa
        '
        Me.TabPesquisa.Controls.Add(Me.TabPage1)
        Me.TabPesquisa.Controls.Add(Me.TabPage2)
        Me.TabPesquisa.Location = New System.Drawing.Point(6, 9)
        Me.TabPesquisa.Name = "TabPesquisa"
        Me.TabPesquisa.SelectedIndex = 0
        Me.TabPesquisa.Size = New System.Drawing.Size(463, 142)
        Me.TabPesquisa.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.prTipoCredenciado)
        Me.TabPage1.Controls.Add(Me.cmbMunicipioC)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtNomeFantasia)
        Me.TabPage1.Controls.Add(Me.txtCodCreden)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(455, 116)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Empresa"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'prTipoCredenciado
        '
        Me.prTipoCredenciado.AceitaAcentos = True
        Me.prTipoCredenciado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTipoCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoCredenciado.ChaveHistorico = ""
        Me.prTipoCredenciado.ColDelim = "|"
        Me.prTipoCredenciado.DisplayMember = ""
        Me.prTipoCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoCredenciado.LabelText = "Tipo Credenciado:"
        Me.prTipoCredenciado.LeftControl = 103
        Me.prTipoCredenciado.ListIndex = -1
        Me.prTipoCredenciado.Location = New System.Drawing.Point(6, 89)
        Me.prTipoCredenciado.MaxLength = 0
        Me.prTipoCredenciado.Name = "prTipoCredenciado"
        Me.prTipoCredenciado.ReadOnly = False
        Me.prTipoCredenciado.ReadOnly_ = False
        Me.prTipoCredenciado.SelectedIndex = -1
        Me.prTipoCredenciado.SelectedItem = Nothing
        Me.prTipoCredenciado.SelectionLength = -1
        Me.prTipoCredenciado.SelectionStart = -1
        Me.prTipoCredenciado.Size = New System.Drawing.Size(367, 21)
        Me.prTipoCredenciado.Sorted = False
        Me.prTipoCredenciado.TabIndex = 34
        Me.prTipoCredenciado.Tipo = PRD1LibNET.CFunGen.enTipo.STRING
        Me.prTipoCredenciado.UsarHistorico = False
        Me.prTipoCredenciado.Value = Nothing
        Me.prTipoCredenciado.ValueCol = 0
        Me.prTipoCredenciado.ValueMember = ""
        '
        'cmbMunicipioC
        '
        Me.cmbMunicipioC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMunicipioC.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbMunicipioC.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbMunicipioC.FormattingEnabled = True
        Me.cmbMunicipioC.Location = New System.Drawing.Point(109, 6)
        Me.cmbMunicipioC.Name = "cmbMunicipioC"
        Me.cmbMunicipioC.Size = New System.Drawing.Size(338, 21)
        Me.cmbMunicipioC.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Município: "
        '
        'txtNomeFantasia
        '
        Me.txtNomeFantasia.AccessibleRole = Nothing
        Me.txtNomeFantasia.AceitaAcentos = False
        Me.txtNomeFantasia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeFantasia.AutoScrollMargin = Nothing
        Me.txtNomeFantasia.AutoScrollMinSize = Nothing
        Me.txtNomeFantasia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeFantasia.BackColor = System.Drawing.Color.Transparent
        Me.txtNomeFantasia.BackgroundImage = Nothing
        Me.txtNomeFantasia.BackgroundImageLayout = Nothing
        Me.txtNomeFantasia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeFantasia.BorderStyle = Nothing
        Me.txtNomeFantasia.CausesValidation = Nothing
        Me.txtNomeFantasia.ComMascara = False
        Me.txtNomeFantasia.LabelText = Nothing
        Me.txtNomeFantasia.LeftControl = 0
        Me.txtNomeFantasia.Location = New System.Drawing.Point(110, 59)
        Me.txtNomeFantasia.Mask = ""
        Me.txtNomeFantasia.MaxLenght = 0
        Me.txtNomeFantasia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeFantasia.Multiline = False
        Me.txtNomeFantasia.Name = "txtNomeFantasia"
        Me.txtNomeFantasia.NoBorderReadOnly = False
        Me.txtNomeFantasia.ReadOnly = False
        Me.txtNomeFantasia.ReadOnly_ = False
        Me.txtNomeFantasia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeFantasia.SelectedText = ""
        Me.txtNomeFantasia.SelectionLength = 0
        Me.txtNomeFantasia.SelectionStart = 0
        Me.txtNomeFantasia.Size = New System.Drawing.Size(337, 20)
        Me.txtNomeFantasia.SomenteMaiusculas = False
        Me.txtNomeFantasia.TabelaAceitos = ""
        Me.txtNomeFantasia.TabelaNaoAceitos = "'"
        Me.txtNomeFantasia.TabIndex = 2
        Me.txtNomeFantasia.Tipo = PRD1LibNET.prTextBase.enTipo.Texto
        Me.txtNomeFantasia.UsarAceitosNaoAceitos = True
        Me.txtNomeFantasia.UseWaitCursor = Nothing
        '
        'txtCodCreden
        '
        Me.txtCodCreden.AccessibleRole = Nothing
        Me.txtCodCreden.AceitaAcentos = False
        Me.txtCodCreden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodCreden.AutoScrollMargin = Nothing
        Me.txtCodCreden.AutoScrollMinSize = Nothing
        Me.txtCodCreden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodCreden.BackColor = System.Drawing.Color.Transparent
        Me.txtCodCreden.BackgroundImage = Nothing
        Me.txtCodCreden.BackgroundImageLayout = Nothing
        Me.txtCodCreden.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodCreden.BorderStyle = Nothing
        Me.txtCodCreden.CausesValidation = Nothing
        Me.txtCodCreden.ComMascara = False
        Me.txtCodCreden.LabelText = Nothing
        Me.txtCodCreden.LeftControl = 0
        Me.txtCodCreden.Location = New System.Drawing.Point(110, 33)
        Me.txtCodCreden.Mask = ""
        Me.txtCodCreden.MaxLenght = 8
        Me.txtCodCreden.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodCreden.Multiline = False
        Me.txtCodCreden.Name = "txtCodCreden"
        Me.txtCodCreden.NoBorderReadOnly = False
        Me.txtCodCreden.ReadOnly = False
        Me.txtCodCreden.ReadOnly_ = False
        Me.txtCodCreden.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodCreden.SelectedText = ""
        Me.txtCodCreden.SelectionLength = 0
        Me.txtCodCreden.SelectionStart = 0
        Me.txtCodCreden.Size = New System.Drawing.Size(337, 20)
        Me.txtCodCreden.SomenteMaiusculas = False
        Me.txtCodCreden.TabelaAceitos = ""
        Me.txtCodCreden.TabelaNaoAceitos = ""
        Me.txtCodCreden.TabIndex = 1
        Me.txtCodCreden.Tipo = PRD1LibNET.prTextBase.enTipo.Texto
        Me.txtCodCreden.UsarAceitosNaoAceitos = False
        Me.txtCodCreden.UseWaitCursor = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Cód. Credenciado: "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Nome Fantasia:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtCPF)
        Me.TabPage2.Controls.Add(Me.cmbMunicipioP)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtNome)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtIdentidade)
        Me.TabPage2.Controls.Add(Me.cmbUF)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(455, 116)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Profissional"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtCPF
        '
        Me.txtCPF.Location = New System.Drawing.Point(108, 85)
        Me.txtCPF.Mask = "999.999.999/99"
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(142, 20)
        Me.txtCPF.TabIndex = 4
        '
        'cmbMunicipioP
        '
        Me.cmbMunicipioP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMunicipioP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbMunicipioP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbMunicipioP.FormattingEnabled = True
        Me.cmbMunicipioP.Location = New System.Drawing.Point(108, 6)
        Me.cmbMunicipioP.Name = "cmbMunicipioP"
        Me.cmbMunicipioP.Size = New System.Drawing.Size(341, 21)
        Me.cmbMunicipioP.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Município: "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "CPF:"
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = False
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.AutoScrollMargin = Nothing
        Me.txtNome.AutoScrollMinSize = Nothing
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BackgroundImage = Nothing
        Me.txtNome.BackgroundImageLayout = Nothing
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.BorderStyle = Nothing
        Me.txtNome.CausesValidation = Nothing
        Me.txtNome.ComMascara = False
        Me.txtNome.LabelText = Nothing
        Me.txtNome.LeftControl = 0
        Me.txtNome.Location = New System.Drawing.Point(108, 59)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = False
        Me.txtNome.ReadOnly_ = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(341, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = "'"
        Me.txtNome.TabIndex = 3
        Me.txtNome.Tipo = PRD1LibNET.prTextBase.enTipo.Texto
        Me.txtNome.UsarAceitosNaoAceitos = True
        Me.txtNome.UseWaitCursor = Nothing
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Nome:"
        '
        'txtIdentidade
        '
        Me.txtIdentidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIdentidade.Location = New System.Drawing.Point(108, 33)
        Me.txtIdentidade.Mask = "9999999999"
        Me.txtIdentidade.Name = "txtIdentidade"
        Me.txtIdentidade.Size = New System.Drawing.Size(255, 20)
        Me.txtIdentidade.TabIndex = 1
        '
        'cmbUF
        '
        Me.cmbUF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUF.BackColor = System.Drawing.Color.Transparent
        Me.cmbUF.LabelText = "UF:"
        Me.cmbUF.LeftControl = 25
        Me.cmbUF.Location = New System.Drawing.Point(369, 32)
        Me.cmbUF.MaximumSize = New System.Drawing.Size(0, 21)
        Me.cmbUF.MinimumSize = New System.Drawing.Size(80, 21)
        Me.cmbUF.MostrarUfEstrangeira = False
        Me.cmbUF.MostrarUFsRENAINF = False
        Me.cmbUF.Name = "cmbUF"
        Me.cmbUF.ReadOnly = False
        Me.cmbUF.ReadOnly_ = False
        Me.cmbUF.Size = New System.Drawing.Size(80, 21)
        Me.cmbUF.TabIndex = 2
        Me.cmbUF.Value = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "N° Identidade: "
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 143
        Me.prLista.AutoScrollMargin = Nothing
        Me.prLista.AutoScrollMinSize = Nothing
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImage = Nothing
        Me.prLista.BackgroundImageLayout = Nothing
        Me.prLista.BarraCriteriosInfoMsg = Nothing
        Me.prLista.BarraCriteriosSSTab = Nothing
        Me.prLista.BarraStatus = True
        Me.prLista.BorderStyle = Nothing
        Me.prLista.BotaoDetalhesAlturaBotao = 23
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesToolTip = "Detalhes"
        Me.prLista.BotaoDetalhesVisible = False
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = True
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = False
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.Quadrado
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = ""
        ColunaED13.HeaderText = "Credenciado"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "Credenciado"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.ReadOnly_ = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED13.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Atividade"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Atividade"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = resources.GetString("ColunaED2.Tabela_Dominio")
        ColunaED4.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED4.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Município"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Municipio"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED5.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Nº Identidade"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Identidade"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED1.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "UF"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "UF"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED2.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "CPF"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = "000\.000\.000-00"
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "CPF"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED3.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Situação"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Situacao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRD1LibNET.ColunaED.enTypeTag.Nenhum
        ColunaED6.Type = PRD1LibNET.ColunaED.enTypeColunm.texto
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        Me.prLista.Colunas.AddRange(New PRD1LibNET.ColunaED() {ColunaED13, ColunaED4, ColunaED5, ColunaED1, ColunaED2, ColunaED3, ColunaED6})
        Me.prLista.ContadorPlural = "credenciados listados"
        Me.prLista.ContadorSingular = "credenciado listado"
        Me.prLista.Dialogo = True
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Padrao
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Retrato
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.Size = New System.Drawing.Size(558, 393)
        Me.prLista.TabIndex = 30
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'frmPesquisaCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 393)
        Me.Controls.Add(Me.TabPesquisa)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(510, 421)
        Me.Name = "frmPesquisaCredenciado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pesquisa Credenciado"
        Me.TabPesquisa.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmbMunicipioP As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNome As PRD1LibNET.prTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIdentidade As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbUF As PRD1LibNET.prUF
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCPF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbMunicipioC As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNomeFantasia As PRD1LibNET.prTextBox
    Friend WithEvents txtCodCreden As PRD1LibNET.prTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents prTipoCredenciado As PRD1LibNET.prCombo
    Friend WithEvents prLista As PRD1LibNET.prLista
End Class
