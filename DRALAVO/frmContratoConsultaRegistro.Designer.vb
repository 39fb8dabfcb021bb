<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContratoConsultaRegistro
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
        Dim colNroIntContr As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colChassi As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colPlaca As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colCnpjAgente As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colContrato As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colDataInclusao As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colTipoRestricao As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colCpfCnpjDevedor As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colNomeDevedor As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colDataContrato As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim colStatus As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim prLObjHist As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim prLObjCertEmi As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim prLObjSumuEmi As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContratoConsultaRegistro))
        Me.dtgConsultaRegistro = New PRInfraStr.Controls.Listas.prDataGrid()
        Me.cboCriterio = New PRInfraStr.Controls.Gerais.prCombo()
        Me.prCnpjAgente = New PRInfraStr.Controls.Gerais.prCPFCNPJ()
        Me.prDataIni = New PRInfraStr.Controls.Gerais.prDataHora()
        Me.prCpfCNPJ = New PRInfraStr.Controls.Gerais.prCPFCNPJ()
        Me.prChassi = New PRInfraStr.Controls.Veiculos.VeiChassi()
        Me.prPlaca = New PRInfraStr.Controls.Veiculos.VeiPlaca()
        Me.txtNroContrato = New PRInfraStr.Controls.Gerais.prMask()
        Me.dtgConsultaRegistro.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgConsultaRegistro
        '
        Me.dtgConsultaRegistro.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgConsultaRegistro.BarraCriteriosAltura = 83
        Me.dtgConsultaRegistro.BarraCriteriosAtiva = True
        Me.dtgConsultaRegistro.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgConsultaRegistro.BarraCriteriosInfoMsg = ""
        Me.dtgConsultaRegistro.BarraCriteriosSSTab = Nothing
        Me.dtgConsultaRegistro.BotaoDetalhesAlturaBotao = 23
        Me.dtgConsultaRegistro.BotaoDetalhesGerarBotao = True
        Me.dtgConsultaRegistro.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgConsultaRegistro.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgConsultaRegistro.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgConsultaRegistro.BotaoDetalhesVisible = True
        Me.dtgConsultaRegistro.BotaoEditarAlturaBotao = 23
        Me.dtgConsultaRegistro.BotaoEditarGerarBotao = True
        Me.dtgConsultaRegistro.BotaoEditarTitulo = "Editar..."
        Me.dtgConsultaRegistro.BotaoEditarTituloBotao = "Editar..."
        Me.dtgConsultaRegistro.BotaoEditarToolTip = "Editar"
        Me.dtgConsultaRegistro.BotaoEditarVisible = True
        Me.dtgConsultaRegistro.BotaoEliminar = False
        Me.dtgConsultaRegistro.BotaoExcluirAlturaBotao = 23
        Me.dtgConsultaRegistro.BotaoExcluirGerarBotao = True
        Me.dtgConsultaRegistro.BotaoExcluirTitulo = "Excluir"
        Me.dtgConsultaRegistro.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgConsultaRegistro.BotaoExcluirToolTip = "Excluir"
        Me.dtgConsultaRegistro.BotaoExcluirVisible = False
        Me.dtgConsultaRegistro.BotaoImprimirEnabled = False
        Me.dtgConsultaRegistro.BotaoImprimirText = "Imprimir"
        Me.dtgConsultaRegistro.BotaoImprimirVisible = True
        Me.dtgConsultaRegistro.BotaoLimparVisible = False
        Me.dtgConsultaRegistro.BotaoLocalizarDefault = True
        Me.dtgConsultaRegistro.BotaoLocalizarEnabled = True
        Me.dtgConsultaRegistro.BotaoLocalizarText = "Localizar"
        Me.dtgConsultaRegistro.BotaoLocalizarVisible = True
        Me.dtgConsultaRegistro.BotaoMovBaixo = True
        Me.dtgConsultaRegistro.BotaoMovCima = True
        Me.dtgConsultaRegistro.BotaoNovoAlturaBotao = 23
        Me.dtgConsultaRegistro.BotaoNovoGerarBotao = True
        Me.dtgConsultaRegistro.BotaoNovoTitulo = "Novo..."
        Me.dtgConsultaRegistro.BotaoNovoTituloBotao = "Novo..."
        Me.dtgConsultaRegistro.BotaoNovoToolTip = "Novo"
        Me.dtgConsultaRegistro.BotaoNovoVisible = True
        Me.dtgConsultaRegistro.BotaoOkEnabled = True
        Me.dtgConsultaRegistro.BotaoOkTitulo = "OK"
        Me.dtgConsultaRegistro.BotaoRecolherVisible = True
        Me.dtgConsultaRegistro.BotaoRodapeEnabled = True
        Me.dtgConsultaRegistro.BotaoRodapeText = "Mais"
        Me.dtgConsultaRegistro.BotaoRodapeVisible = True
        Me.dtgConsultaRegistro.BotoesAlinharAoTopoDoGrid = True
        Me.dtgConsultaRegistro.BotoesFecharAjuda = True
        Me.dtgConsultaRegistro.BotoesLaterais = True
        Me.dtgConsultaRegistro.BotoesMovimentoItens = Nothing
        Me.dtgConsultaRegistro.CabecalhoMultiLinha = False
        Me.dtgConsultaRegistro.CancelaImpressao = False
        Me.dtgConsultaRegistro.CheckBoxes = False
        prLObjHist.AlturaBotao = 23
        prLObjHist.BeginGroup = False
        prLObjHist.Checked = False
        prLObjHist.DefaultDblClick = False
        prLObjHist.DisponivelEmReadOnly = True
        prLObjHist.Enabled = False
        prLObjHist.GerarBotao = True
        prLObjHist.Icone = Nothing
        prLObjHist.ItemMenuPai = ""
        prLObjHist.Name = "mnuPRLObjHist"
        prLObjHist.Nome = "mnuPRLObjHist"
        prLObjHist.PossuiPermissao = True
        prLObjHist.Titulo = "Histórico"
        prLObjHist.TituloBotao = "Histórico"
        prLObjHist.ToolTip = ""
        prLObjHist.TransacoesAssociadas = ""
        prLObjHist.Visible = True
        prLObjCertEmi.AlturaBotao = 23
        prLObjCertEmi.BeginGroup = False
        prLObjCertEmi.Checked = False
        prLObjCertEmi.DefaultDblClick = False
        prLObjCertEmi.DisponivelEmReadOnly = True
        prLObjCertEmi.Enabled = False
        prLObjCertEmi.GerarBotao = True
        prLObjCertEmi.Icone = Nothing
        prLObjCertEmi.ItemMenuPai = ""
        prLObjCertEmi.Name = "mnuPRLObjCertEmi"
        prLObjCertEmi.Nome = "mnuPRLObjCertEmi"
        prLObjCertEmi.PossuiPermissao = True
        prLObjCertEmi.Titulo = "Certidão"
        prLObjCertEmi.TituloBotao = "Certidão"
        prLObjCertEmi.ToolTip = ""
        prLObjCertEmi.TransacoesAssociadas = ""
        prLObjCertEmi.Visible = True
        prLObjSumuEmi.AlturaBotao = 23
        prLObjSumuEmi.BeginGroup = False
        prLObjSumuEmi.Checked = False
        prLObjSumuEmi.DefaultDblClick = False
        prLObjSumuEmi.DisponivelEmReadOnly = True
        prLObjSumuEmi.Enabled = False
        prLObjSumuEmi.GerarBotao = True
        prLObjSumuEmi.Icone = Nothing
        prLObjSumuEmi.ItemMenuPai = ""
        prLObjSumuEmi.Name = "mnuPRLObjSumulaEmi"
        prLObjSumuEmi.Nome = "mnuPRLObjSumulaEmi"
        prLObjSumuEmi.PossuiPermissao = True
        prLObjSumuEmi.Titulo = "Súmula"
        prLObjSumuEmi.TituloBotao = "Súmula"
        prLObjSumuEmi.ToolTip = ""
        prLObjSumuEmi.TransacoesAssociadas = ""
        prLObjSumuEmi.Visible = True
        Me.dtgConsultaRegistro.ColecaoMenusPersonalizados.AddRange(New PRInfraStr.Controls.Listas.ItemMenu() {prLObjHist, prLObjCertEmi, prLObjSumuEmi})
        Me.dtgConsultaRegistro.ColumnHeadersVisible = True
        colNroIntContr.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colNroIntContr.ColunaFinal = -1
        colNroIntContr.ColunaInicial = -1
        colNroIntContr.ColunaPai = ""
        colNroIntContr.DataPropertyName = "nroIntContr"
        colNroIntContr.HeaderText = "NroIntContr"
        colNroIntContr.Historico_PRCombos = ""
        colNroIntContr.Mascara = ""
        colNroIntContr.MontaCelulaPorEvento = False
        colNroIntContr.Mostrar_Codigo_Dominio = False
        colNroIntContr.Name = "colNroIntContr"
        colNroIntContr.Nivel = 0
        colNroIntContr.Ordenavel = True
        colNroIntContr.ReadOnly = True
        colNroIntContr.Somatorio = False
        colNroIntContr.Tabela_Dominio = ""
        colNroIntContr.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colNroIntContr.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colNroIntContr.Visible = False
        colNroIntContr.Width = 100
        colChassi.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colChassi.ColunaFinal = -1
        colChassi.ColunaInicial = -1
        colChassi.ColunaPai = ""
        colChassi.DataPropertyName = "chassi"
        colChassi.HeaderText = "Chassi"
        colChassi.Historico_PRCombos = ""
        colChassi.Mascara = ""
        colChassi.MontaCelulaPorEvento = False
        colChassi.Mostrar_Codigo_Dominio = False
        colChassi.Name = "colChassi"
        colChassi.Nivel = 0
        colChassi.Ordenavel = True
        colChassi.ReadOnly = True
        colChassi.Somatorio = False
        colChassi.Tabela_Dominio = ""
        colChassi.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colChassi.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colChassi.Visible = True
        colChassi.Width = 100
        colPlaca.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colPlaca.ColunaFinal = -1
        colPlaca.ColunaInicial = -1
        colPlaca.ColunaPai = ""
        colPlaca.DataPropertyName = "placa"
        colPlaca.HeaderText = "Placa"
        colPlaca.Historico_PRCombos = ""
        colPlaca.Mascara = ""
        colPlaca.MontaCelulaPorEvento = False
        colPlaca.Mostrar_Codigo_Dominio = False
        colPlaca.Name = "colPlaca"
        colPlaca.Nivel = 0
        colPlaca.Ordenavel = True
        colPlaca.ReadOnly = True
        colPlaca.Somatorio = False
        colPlaca.Tabela_Dominio = ""
        colPlaca.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colPlaca.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colPlaca.Visible = True
        colPlaca.Width = 100
        colCnpjAgente.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colCnpjAgente.ColunaFinal = -1
        colCnpjAgente.ColunaInicial = -1
        colCnpjAgente.ColunaPai = ""
        colCnpjAgente.DataPropertyName = "cnpjAg"
        colCnpjAgente.HeaderText = "CNPJ Agente"
        colCnpjAgente.Historico_PRCombos = ""
        colCnpjAgente.Mascara = ""
        colCnpjAgente.MontaCelulaPorEvento = False
        colCnpjAgente.Mostrar_Codigo_Dominio = False
        colCnpjAgente.Name = "colCnpjAgente"
        colCnpjAgente.Nivel = 0
        colCnpjAgente.Ordenavel = True
        colCnpjAgente.ReadOnly = True
        colCnpjAgente.Somatorio = False
        colCnpjAgente.Tabela_Dominio = ""
        colCnpjAgente.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colCnpjAgente.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colCnpjAgente.Visible = True
        colCnpjAgente.Width = 100
        colContrato.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colContrato.ColunaFinal = -1
        colContrato.ColunaInicial = -1
        colContrato.ColunaPai = ""
        colContrato.DataPropertyName = "nroContr"
        colContrato.HeaderText = "Contrato"
        colContrato.Historico_PRCombos = ""
        colContrato.Mascara = ""
        colContrato.MontaCelulaPorEvento = False
        colContrato.Mostrar_Codigo_Dominio = False
        colContrato.Name = "colContrato"
        colContrato.Nivel = 0
        colContrato.Ordenavel = True
        colContrato.ReadOnly = True
        colContrato.Somatorio = False
        colContrato.Tabela_Dominio = ""
        colContrato.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colContrato.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colContrato.Visible = True
        colContrato.Width = 100
        colDataInclusao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDataInclusao.ColunaFinal = -1
        colDataInclusao.ColunaInicial = -1
        colDataInclusao.ColunaPai = ""
        colDataInclusao.DataPropertyName = "dthInc"
        colDataInclusao.HeaderText = "Data Inclusão"
        colDataInclusao.Historico_PRCombos = ""
        colDataInclusao.Mascara = ""
        colDataInclusao.MontaCelulaPorEvento = False
        colDataInclusao.Mostrar_Codigo_Dominio = False
        colDataInclusao.Name = "colDataInclusao"
        colDataInclusao.Nivel = 0
        colDataInclusao.Ordenavel = True
        colDataInclusao.ReadOnly = True
        colDataInclusao.Somatorio = False
        colDataInclusao.Tabela_Dominio = ""
        colDataInclusao.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Data
        colDataInclusao.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colDataInclusao.Visible = True
        colDataInclusao.Width = 100
        colTipoRestricao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colTipoRestricao.ColunaFinal = -1
        colTipoRestricao.ColunaInicial = -1
        colTipoRestricao.ColunaPai = ""
        colTipoRestricao.DataPropertyName = "tpRestr"
        colTipoRestricao.HeaderText = "Restrição"
        colTipoRestricao.Historico_PRCombos = ""
        colTipoRestricao.Mascara = ""
        colTipoRestricao.MontaCelulaPorEvento = True
        colTipoRestricao.Mostrar_Codigo_Dominio = False
        colTipoRestricao.Name = "colTipoRestricao"
        colTipoRestricao.Nivel = 0
        colTipoRestricao.Ordenavel = True
        colTipoRestricao.ReadOnly = True
        colTipoRestricao.Somatorio = False
        colTipoRestricao.Tabela_Dominio = ""
        colTipoRestricao.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colTipoRestricao.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colTipoRestricao.Visible = True
        colTipoRestricao.Width = 100
        colCpfCnpjDevedor.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colCpfCnpjDevedor.ColunaFinal = -1
        colCpfCnpjDevedor.ColunaInicial = -1
        colCpfCnpjDevedor.ColunaPai = ""
        colCpfCnpjDevedor.DataPropertyName = "cpfCnpjFin"
        colCpfCnpjDevedor.HeaderText = "CPF/CNPJ Devedor"
        colCpfCnpjDevedor.Historico_PRCombos = ""
        colCpfCnpjDevedor.Mascara = ""
        colCpfCnpjDevedor.MontaCelulaPorEvento = False
        colCpfCnpjDevedor.Mostrar_Codigo_Dominio = False
        colCpfCnpjDevedor.Name = "colCpfCnpjDevedor"
        colCpfCnpjDevedor.Nivel = 0
        colCpfCnpjDevedor.Ordenavel = True
        colCpfCnpjDevedor.ReadOnly = True
        colCpfCnpjDevedor.Somatorio = False
        colCpfCnpjDevedor.Tabela_Dominio = ""
        colCpfCnpjDevedor.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colCpfCnpjDevedor.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colCpfCnpjDevedor.Visible = True
        colCpfCnpjDevedor.Width = 100
        colNomeDevedor.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colNomeDevedor.ColunaFinal = -1
        colNomeDevedor.ColunaInicial = -1
        colNomeDevedor.ColunaPai = ""
        colNomeDevedor.DataPropertyName = "nomeFin"
        colNomeDevedor.HeaderText = "Nome Devedor"
        colNomeDevedor.Historico_PRCombos = ""
        colNomeDevedor.Mascara = ""
        colNomeDevedor.MontaCelulaPorEvento = False
        colNomeDevedor.Mostrar_Codigo_Dominio = False
        colNomeDevedor.Name = "colNomeDevedor"
        colNomeDevedor.Nivel = 0
        colNomeDevedor.Ordenavel = True
        colNomeDevedor.ReadOnly = True
        colNomeDevedor.Somatorio = False
        colNomeDevedor.Tabela_Dominio = ""
        colNomeDevedor.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colNomeDevedor.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colNomeDevedor.Visible = True
        colNomeDevedor.Width = 100
        colDataContrato.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colDataContrato.ColunaFinal = -1
        colDataContrato.ColunaInicial = -1
        colDataContrato.ColunaPai = ""
        colDataContrato.DataPropertyName = "dthContr"
        colDataContrato.HeaderText = "Data Contrato"
        colDataContrato.Historico_PRCombos = ""
        colDataContrato.Mascara = ""
        colDataContrato.MontaCelulaPorEvento = False
        colDataContrato.Mostrar_Codigo_Dominio = False
        colDataContrato.Name = "colDataContrato"
        colDataContrato.Nivel = 0
        colDataContrato.Ordenavel = True
        colDataContrato.ReadOnly = True
        colDataContrato.Somatorio = False
        colDataContrato.Tabela_Dominio = ""
        colDataContrato.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Data
        colDataContrato.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colDataContrato.Visible = True
        colDataContrato.Width = 100
        colStatus.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colStatus.ColunaFinal = -1
        colStatus.ColunaInicial = -1
        colStatus.ColunaPai = ""
        colStatus.DataPropertyName = "status"
        colStatus.HeaderText = "Status"
        colStatus.Historico_PRCombos = ""
        colStatus.Mascara = ""
        colStatus.MontaCelulaPorEvento = True
        colStatus.Mostrar_Codigo_Dominio = False
        colStatus.Name = "colStatus"
        colStatus.Nivel = 0
        colStatus.Ordenavel = True
        colStatus.ReadOnly = True
        colStatus.Somatorio = False
        colStatus.Tabela_Dominio = ""
        colStatus.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        colStatus.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        colStatus.Visible = True
        colStatus.Width = 100
        Me.dtgConsultaRegistro.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {colNroIntContr, colChassi, colPlaca, colCnpjAgente, colContrato, colDataInclusao, colTipoRestricao, colCpfCnpjDevedor, colNomeDevedor, colDataContrato, colStatus})
        Me.dtgConsultaRegistro.ContadorPlural = "itens listados"
        Me.dtgConsultaRegistro.ContadorSingular = "item listado"
        Me.dtgConsultaRegistro.Controls.Add(Me.cboCriterio)
        Me.dtgConsultaRegistro.Controls.Add(Me.prCnpjAgente)
        Me.dtgConsultaRegistro.Controls.Add(Me.prDataIni)
        Me.dtgConsultaRegistro.Controls.Add(Me.prCpfCNPJ)
        Me.dtgConsultaRegistro.Controls.Add(Me.prChassi)
        Me.dtgConsultaRegistro.Controls.Add(Me.prPlaca)
        Me.dtgConsultaRegistro.Controls.Add(Me.txtNroContrato)
        Me.dtgConsultaRegistro.Dialogo = False
        Me.dtgConsultaRegistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgConsultaRegistro.GridLines = False
        Me.dtgConsultaRegistro.InfoStatus = ""
        Me.dtgConsultaRegistro.LaguraBotoesLaterais = 75
        Me.dtgConsultaRegistro.LinhaColunaBaseZERO = True
        Me.dtgConsultaRegistro.ListaDragImage = Nothing
        Me.dtgConsultaRegistro.Location = New System.Drawing.Point(0, 0)
        Me.dtgConsultaRegistro.MargemLateralExterna = 7
        Me.dtgConsultaRegistro.MargemVerticalExterna = 3
        Me.dtgConsultaRegistro.MultiSelect = True
        Me.dtgConsultaRegistro.Name = "dtgConsultaRegistro"
        Me.dtgConsultaRegistro.NaoSelecionar = False
        Me.dtgConsultaRegistro.NiveisTreeView = ""
        Me.dtgConsultaRegistro.OrientacaoImpressao = 0
        Me.dtgConsultaRegistro.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgConsultaRegistro.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgConsultaRegistro.PermitirOrdenacaoPorColuna = True
        Me.dtgConsultaRegistro.PodeCopiar = True
        Me.dtgConsultaRegistro.ReadOnly = False
        Me.dtgConsultaRegistro.Size = New System.Drawing.Size(717, 481)
        Me.dtgConsultaRegistro.SmallIcons = Nothing
        Me.dtgConsultaRegistro.StatusBarVisible = True
        Me.dtgConsultaRegistro.TabIndex = 0
        Me.dtgConsultaRegistro.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.dtgConsultaRegistro.TituloItemTreeView = ""
        Me.dtgConsultaRegistro.ToolTipText = ""
        Me.dtgConsultaRegistro.TotalizacaoAtiva = False
        Me.dtgConsultaRegistro.VisualizacaoListaArvore = False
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
        'prCnpjAgente
        '
        Me.prCnpjAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCnpjAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prCnpjAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCnpjAgente.LabelText = "CNPJ Agente:"
        Me.prCnpjAgente.LeftControl = 80
        Me.prCnpjAgente.Location = New System.Drawing.Point(346, 48)
        Me.prCnpjAgente.Margin = New System.Windows.Forms.Padding(0)
        Me.prCnpjAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCnpjAgente.Name = "prCnpjAgente"
        Me.prCnpjAgente.NoBorderReadOnly = False
        Me.prCnpjAgente.ReadOnly = False
        Me.prCnpjAgente.SelTextNoFoco = False
        Me.prCnpjAgente.Size = New System.Drawing.Size(222, 20)
        Me.prCnpjAgente.TabIndex = 6
        Me.prCnpjAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCnpjAgente.TextMask = "   .   .   -"
        Me.prCnpjAgente.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.prCnpjAgente.ToolTipText = ""
        '
        'prDataIni
        '
        Me.prDataIni.AutoTab = False
        Me.prDataIni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataIni.DataMaxima = ""
        Me.prDataIni.DataMinima = ""
        Me.prDataIni.ExibeCalendario = False
        Me.prDataIni.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDataIni.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataIni.LabelText = "Período:"
        Me.prDataIni.LeftControl = 80
        Me.prDataIni.Location = New System.Drawing.Point(12, 48)
        Me.prDataIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataIni.Name = "prDataIni"
        Me.prDataIni.NoBorderReadOnly = False
        Me.prDataIni.Obrigatorio = False
        Me.prDataIni.ReadOnly = False
        Me.prDataIni.SelTextNoFoco = False
        Me.prDataIni.Size = New System.Drawing.Size(171, 20)
        Me.prDataIni.TabIndex = 5
        Me.prDataIni.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataIni.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataIni.ToolTipText = ""
        Me.prDataIni.Visible = False
        '
        'prCpfCNPJ
        '
        Me.prCpfCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCpfCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prCpfCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCpfCNPJ.LabelText = "CPF:"
        Me.prCpfCNPJ.LeftControl = 80
        Me.prCpfCNPJ.Location = New System.Drawing.Point(12, 48)
        Me.prCpfCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.prCpfCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCpfCNPJ.Name = "prCpfCNPJ"
        Me.prCpfCNPJ.NoBorderReadOnly = False
        Me.prCpfCNPJ.ReadOnly = False
        Me.prCpfCNPJ.SelTextNoFoco = False
        Me.prCpfCNPJ.Size = New System.Drawing.Size(234, 20)
        Me.prCpfCNPJ.TabIndex = 4
        Me.prCpfCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCpfCNPJ.TextMask = "   .   .   -"
        Me.prCpfCNPJ.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.prCpfCNPJ.ToolTipText = ""
        Me.prCpfCNPJ.Visible = False
        '
        'prChassi
        '
        Me.prChassi.AceitaAsterisco = False
        Me.prChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prChassi.LabelText = "Chassi:"
        Me.prChassi.LeftControl = 80
        Me.prChassi.Location = New System.Drawing.Point(12, 47)
        Me.prChassi.Name = "prChassi"
        Me.prChassi.ReadOnly = False
        Me.prChassi.Size = New System.Drawing.Size(234, 21)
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
        Me.prPlaca.Location = New System.Drawing.Point(12, 47)
        Me.prPlaca.Name = "prPlaca"
        Me.prPlaca.ReadOnly = False
        Me.prPlaca.Size = New System.Drawing.Size(215, 21)
        Me.prPlaca.TabIndex = 1
        Me.prPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.prPlaca.ToolTipText = ""
        Me.prPlaca.Visible = False
        '
        'txtNroContrato
        '
        Me.txtNroContrato.AcceptsReturn = False
        Me.txtNroContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroContrato.CaracteresAceitos = ""
        Me.txtNroContrato.CaracteresNaoAceitos = ""
        Me.txtNroContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.LabelText = "Nº Contrato:"
        Me.txtNroContrato.LeftControl = 80
        Me.txtNroContrato.Location = New System.Drawing.Point(12, 48)
        Me.txtNroContrato.Mask = ""
        Me.txtNroContrato.MaxLength = 0
        Me.txtNroContrato.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroContrato.Multiline = False
        Me.txtNroContrato.Name = "txtNroContrato"
        Me.txtNroContrato.NoBorderReadOnly = False
        Me.txtNroContrato.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroContrato.ReadOnly = False
        Me.txtNroContrato.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroContrato.SelTextNoFoco = False
        Me.txtNroContrato.Size = New System.Drawing.Size(215, 20)
        Me.txtNroContrato.SomenteMaiusculas = True
        Me.txtNroContrato.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtNroContrato.TabIndex = 3
        Me.txtNroContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.TextMask = ""
        Me.txtNroContrato.Tipo = PRInfraStr.Controls.TipoDigitacao.Texto
        Me.txtNroContrato.ToolTipText = ""
        Me.txtNroContrato.Visible = False
        '
        'frmContratoConsultaRegistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 481)
        Me.Controls.Add(Me.dtgConsultaRegistro)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(730, 517)
        Me.Name = "frmContratoConsultaRegistro"
        Me.Text = "Consulta Registro de Contrato - RECONET"
        Me.dtgConsultaRegistro.ResumeLayout(False)
        Me.dtgConsultaRegistro.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgConsultaRegistro As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents cboCriterio As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents prChassi As PRInfraStr.Controls.Veiculos.VeiChassi
    Friend WithEvents prPlaca As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents txtNroContrato As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prCpfCNPJ As PRInfraStr.Controls.Gerais.prCPFCNPJ
    Friend WithEvents prCnpjAgente As PRInfraStr.Controls.Gerais.prCPFCNPJ
    Friend WithEvents prDataIni As PRInfraStr.Controls.Gerais.prDataHora
End Class
