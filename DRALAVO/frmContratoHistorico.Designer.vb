<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContratoHistorico
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ItemMenu1 As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED6 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED7 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED8 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED9 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED10 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED11 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED12 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContratoHistorico))
        Me.dtgHistoricoRegistro = New PRInfraStr.Controls.Listas.prDataGrid
        Me.cboCriterio = New PRInfraStr.Controls.Gerais.prCombo
        Me.prChassi = New PRInfraStr.Controls.Veiculos.VeiChassi
        Me.prPlaca = New PRInfraStr.Controls.Veiculos.VeiPlaca
        Me.dtgHistoricoRegistro.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgHistoricoRegistro
        '
        Me.dtgHistoricoRegistro.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgHistoricoRegistro.BarraCriteriosAltura = 83
        Me.dtgHistoricoRegistro.BarraCriteriosAtiva = True
        Me.dtgHistoricoRegistro.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgHistoricoRegistro.BarraCriteriosInfoMsg = ""
        Me.dtgHistoricoRegistro.BarraCriteriosSSTab = Nothing
        Me.dtgHistoricoRegistro.BotaoDetalhesAlturaBotao = 23
        Me.dtgHistoricoRegistro.BotaoDetalhesGerarBotao = True
        Me.dtgHistoricoRegistro.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgHistoricoRegistro.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgHistoricoRegistro.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgHistoricoRegistro.BotaoDetalhesVisible = True
        Me.dtgHistoricoRegistro.BotaoEditarAlturaBotao = 23
        Me.dtgHistoricoRegistro.BotaoEditarGerarBotao = True
        Me.dtgHistoricoRegistro.BotaoEditarTitulo = "Editar..."
        Me.dtgHistoricoRegistro.BotaoEditarTituloBotao = "Editar..."
        Me.dtgHistoricoRegistro.BotaoEditarToolTip = "Editar"
        Me.dtgHistoricoRegistro.BotaoEditarVisible = False
        Me.dtgHistoricoRegistro.BotaoEliminar = False
        Me.dtgHistoricoRegistro.BotaoExcluirAlturaBotao = 23
        Me.dtgHistoricoRegistro.BotaoExcluirGerarBotao = True
        Me.dtgHistoricoRegistro.BotaoExcluirTitulo = "Excluir"
        Me.dtgHistoricoRegistro.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgHistoricoRegistro.BotaoExcluirToolTip = "Excluir"
        Me.dtgHistoricoRegistro.BotaoExcluirVisible = False
        Me.dtgHistoricoRegistro.BotaoImprimirEnabled = False
        Me.dtgHistoricoRegistro.BotaoImprimirText = "Imprimir"
        Me.dtgHistoricoRegistro.BotaoImprimirVisible = True
        Me.dtgHistoricoRegistro.BotaoLimparVisible = False
        Me.dtgHistoricoRegistro.BotaoLocalizarDefault = True
        Me.dtgHistoricoRegistro.BotaoLocalizarEnabled = True
        Me.dtgHistoricoRegistro.BotaoLocalizarText = "Localizar"
        Me.dtgHistoricoRegistro.BotaoLocalizarVisible = True
        Me.dtgHistoricoRegistro.BotaoMovBaixo = True
        Me.dtgHistoricoRegistro.BotaoMovCima = True
        Me.dtgHistoricoRegistro.BotaoNovoAlturaBotao = 23
        Me.dtgHistoricoRegistro.BotaoNovoGerarBotao = True
        Me.dtgHistoricoRegistro.BotaoNovoTitulo = "Novo..."
        Me.dtgHistoricoRegistro.BotaoNovoTituloBotao = "Novo..."
        Me.dtgHistoricoRegistro.BotaoNovoToolTip = "Novo"
        Me.dtgHistoricoRegistro.BotaoNovoVisible = False
        Me.dtgHistoricoRegistro.BotaoOkEnabled = True
        Me.dtgHistoricoRegistro.BotaoOkTitulo = "OK"
        Me.dtgHistoricoRegistro.BotaoRecolherVisible = True
        Me.dtgHistoricoRegistro.BotaoRodapeEnabled = True
        Me.dtgHistoricoRegistro.BotaoRodapeText = "Mais"
        Me.dtgHistoricoRegistro.BotaoRodapeVisible = True
        Me.dtgHistoricoRegistro.BotoesAlinharAoTopoDoGrid = True
        Me.dtgHistoricoRegistro.BotoesFecharAjuda = True
        Me.dtgHistoricoRegistro.BotoesLaterais = True
        Me.dtgHistoricoRegistro.BotoesMovimentoItens = CType(0, PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgHistoricoRegistro.CabecalhoMultiLinha = False
        Me.dtgHistoricoRegistro.CancelaImpressao = False
        Me.dtgHistoricoRegistro.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.DisponivelEmReadOnly = True
        ItemMenu1.Enabled = False
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjReeCert"
        ItemMenu1.Nome = "mnuPRLObjReeCert"
        ItemMenu1.PossuiPermissao = True
        ItemMenu1.Titulo = "Reemitir"
        ItemMenu1.TituloBotao = "Reemitir"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        Me.dtgHistoricoRegistro.ColecaoMenusPersonalizados.AddRange(New PRInfraStr.Controls.Listas.ItemMenu() {ItemMenu1})
        Me.dtgHistoricoRegistro.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroIntContrato"
        ColunaED1.HeaderText = "NroIntCtr"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "colNroIntCtr"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = False
        ColunaED1.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "tpOperacao"
        ColunaED5.HeaderText = "Operação"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "colOperacao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "ufPlaca"
        ColunaED6.HeaderText = "UF Placa"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "colUFPlaca"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED6.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "placa"
        ColunaED7.HeaderText = "Placa"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "colPlaca"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED7.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "chassi"
        ColunaED8.HeaderText = "Chassi"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "colChassi"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED8.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "nroContr"
        ColunaED9.HeaderText = "Contrato"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = False
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "colContrato"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED9.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "dthContr"
        ColunaED10.HeaderText = "Data Contrato"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = False
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "colDataContrato"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tamanho_Automatica
        ColunaED10.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "nomeFin"
        ColunaED11.HeaderText = "Nome Devedor"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = False
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "colNomeDevedor"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED11.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "cpfCnpjFin"
        ColunaED4.HeaderText = "CPF/CNPJ Devedor"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "colCpfCnpjDevedor"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "nomeAg"
        ColunaED3.HeaderText = "Nome Agente"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "colNomeAgente"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "codClienteInc"
        ColunaED2.HeaderText = "Cliente"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "colCliente"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "dthTransInc"
        ColunaED12.HeaderText = "Data Atualização"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = False
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "colDataAtualizacao"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED12.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        Me.dtgHistoricoRegistro.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED4, ColunaED3, ColunaED2, ColunaED12})
        Me.dtgHistoricoRegistro.ContadorPlural = "itens listados"
        Me.dtgHistoricoRegistro.ContadorSingular = "item listado"
        Me.dtgHistoricoRegistro.Controls.Add(Me.cboCriterio)
        Me.dtgHistoricoRegistro.Controls.Add(Me.prChassi)
        Me.dtgHistoricoRegistro.Controls.Add(Me.prPlaca)
        Me.dtgHistoricoRegistro.Dialogo = False
        Me.dtgHistoricoRegistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgHistoricoRegistro.GridLines = False
        Me.dtgHistoricoRegistro.InfoStatus = ""
        Me.dtgHistoricoRegistro.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.Media
        Me.dtgHistoricoRegistro.LinhaColunaBaseZERO = True
        Me.dtgHistoricoRegistro.ListaDragImage = Nothing
        Me.dtgHistoricoRegistro.Location = New System.Drawing.Point(0, 0)
        Me.dtgHistoricoRegistro.MargemLateralExterna = 7
        Me.dtgHistoricoRegistro.MargemVerticalExterna = 3
        Me.dtgHistoricoRegistro.MultiSelect = True
        Me.dtgHistoricoRegistro.Name = "dtgHistoricoRegistro"
        Me.dtgHistoricoRegistro.NaoSelecionar = False
        Me.dtgHistoricoRegistro.NiveisTreeView = ""
        Me.dtgHistoricoRegistro.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgHistoricoRegistro.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgHistoricoRegistro.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgHistoricoRegistro.PermitirOrdenacaoPorColuna = True
        Me.dtgHistoricoRegistro.PodeCopiar = True
        Me.dtgHistoricoRegistro.ReadOnly = False
        Me.dtgHistoricoRegistro.Size = New System.Drawing.Size(701, 445)
        Me.dtgHistoricoRegistro.SmallIcons = Nothing
        Me.dtgHistoricoRegistro.StatusBarVisible = True
        Me.dtgHistoricoRegistro.TabIndex = 0
        Me.dtgHistoricoRegistro.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Growgrid
        Me.dtgHistoricoRegistro.TituloItemTreeView = ""
        Me.dtgHistoricoRegistro.ToolTipText = ""
        Me.dtgHistoricoRegistro.TotalizacaoAtiva = False
        Me.dtgHistoricoRegistro.VisualizacaoListaArvore = False
        '
        'cboCriterio
        '
        Me.cboCriterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCriterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCriterio.ColDelim = ";"
        Me.cboCriterio.DisplayMember = ""
        Me.cboCriterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriterio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCriterio.LabelText = "Critério:"
        Me.cboCriterio.LeftControl = 80
        Me.cboCriterio.Location = New System.Drawing.Point(12, 21)
        Me.cboCriterio.MaxLength = 0
        Me.cboCriterio.Name = "cboCriterio"
        Me.cboCriterio.NomeChaveHistorico = ""
        Me.cboCriterio.ReadOnly = False
        Me.cboCriterio.Size = New System.Drawing.Size(215, 21)
        Me.cboCriterio.SomenteMaiusculas = False
        Me.cboCriterio.Sorted = False
        Me.cboCriterio.TabIndex = 0
        Me.cboCriterio.Tipo = PRInfraStr.Controls.TipoDigitacao.Lista
        Me.cboCriterio.ToolTipText = ""
        Me.cboCriterio.UsarHistorico = False
        Me.cboCriterio.ValueCol = 0
        Me.cboCriterio.ValueMember = ""
        '
        'prChassi
        '
        Me.prChassi.AceitaAsterisco = False
        Me.prChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prChassi.LabelText = "Chassi:"
        Me.prChassi.LeftControl = 80
        Me.prChassi.Location = New System.Drawing.Point(12, 48)
        Me.prChassi.Name = "prChassi"
        Me.prChassi.ReadOnly = False
        Me.prChassi.Size = New System.Drawing.Size(255, 21)
        Me.prChassi.TabIndex = 2
        Me.prChassi.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.prChassi.ToolTipText = ""
        Me.prChassi.Visible = False
        '
        'prPlaca
        '
        Me.prPlaca.Estrangeira = False
        Me.prPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prPlaca.LabelText = "Placa:"
        Me.prPlaca.LeftControl = 80
        Me.prPlaca.Location = New System.Drawing.Point(12, 48)
        Me.prPlaca.Name = "prPlaca"
        Me.prPlaca.ReadOnly = False
        Me.prPlaca.Size = New System.Drawing.Size(215, 21)
        Me.prPlaca.TabIndex = 1
        Me.prPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.prPlaca.ToolTipText = ""
        Me.prPlaca.Visible = False
        '
        'frmContratoHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 445)
        Me.Controls.Add(Me.dtgHistoricoRegistro)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(630, 444)
        Me.Name = "frmContratoHistorico"
        Me.Text = "Histórico Registro de Contrato"
        Me.dtgHistoricoRegistro.ResumeLayout(False)
        Me.dtgHistoricoRegistro.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgHistoricoRegistro As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents cboCriterio As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents prChassi As PRInfraStr.Controls.Veiculos.VeiChassi
    Friend WithEvents prPlaca As PRInfraStr.Controls.Veiculos.VeiPlaca
End Class
