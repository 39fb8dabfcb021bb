Partial Class frmContratoManutencao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContratoManutencao))
        Me.tabContratoManutencao = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.gbContrato = New System.Windows.Forms.GroupBox
        Me.txtNroAditivo = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIndices = New PRInfraStr.Controls.Gerais.prMask
        Me.prValorTaxaContrato = New PRInfraStr.Controls.Gerais.prValor
        Me.Label5 = New System.Windows.Forms.Label
        Me.prValorTaxaJuroAno = New PRInfraStr.Controls.Gerais.prValor
        Me.Label4 = New System.Windows.Forms.Label
        Me.prValorComissao = New PRInfraStr.Controls.Gerais.prValor
        Me.Label3 = New System.Windows.Forms.Label
        Me.prValorTaxaMora = New PRInfraStr.Controls.Gerais.prValor
        Me.txtNroContrato = New PRInfraStr.Controls.Gerais.prMask
        Me.prDataAditivo = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prValorIOF = New PRInfraStr.Controls.Gerais.prValor
        Me.prValorFinanciado = New PRInfraStr.Controls.Gerais.prValor
        Me.Label2 = New System.Windows.Forms.Label
        Me.prValorTaxaJuroMes = New PRInfraStr.Controls.Gerais.prValor
        Me.txtPenalidade = New PRInfraStr.Controls.Gerais.prMask
        Me.Label1 = New System.Windows.Forms.Label
        Me.prValorTaxaMulta = New PRInfraStr.Controls.Gerais.prValor
        Me.cboTipoRestricao = New PRInfraStr.Controls.Gerais.prCombo
        Me.prDataContrato = New PRInfraStr.Controls.Gerais.prDataHora
        Me.gbPlaca = New System.Windows.Forms.GroupBox
        Me.txtUfPlaca = New PRInfraStr.Controls.Gerais.prMask
        Me.prChassi = New PRInfraStr.Controls.Veiculos.VeiChassi
        Me.prPlaca = New PRInfraStr.Controls.Veiculos.VeiPlaca
        Me.tabCredito = New System.Windows.Forms.TabPage
        Me.gbConsorcio = New System.Windows.Forms.GroupBox
        Me.txtNroCota = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNroGrupo = New PRInfraStr.Controls.Gerais.prMask
        Me.gbLiberacaoCredito = New System.Windows.Forms.GroupBox
        Me.cboLibCreditoMunicipio = New PRInfraStr.Controls.Gerais.prCombo
        Me.cboUFLibCredito = New PRInfraStr.Controls.Gerais.prCombo
        Me.prDataLibCredito = New PRInfraStr.Controls.Gerais.prDataHora
        Me.gbParcelas = New System.Windows.Forms.GroupBox
        Me.prDataUltimaParc = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prDataPriParc = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prValor = New PRInfraStr.Controls.Gerais.prValor
        Me.txtQuantidade = New PRInfraStr.Controls.Gerais.prMask
        Me.tabAgenteDevedor = New System.Windows.Forms.TabPage
        Me.gbDevedor = New System.Windows.Forms.GroupBox
        Me.txtNomeDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTelefoneDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.txtDDDDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.Label6 = New System.Windows.Forms.Label
        Me.prEndDevedor = New PRInfraStr.Controls.Enderecos.prEndereco
        Me.gbAgente = New System.Windows.Forms.GroupBox
        Me.txtTelefoneAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.txtDDDAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.Label7 = New System.Windows.Forms.Label
        Me.prEnderecoAgente = New PRInfraStr.Controls.Enderecos.prEndereco
        Me.gbAtualizacao = New System.Windows.Forms.GroupBox
        Me.lblObsHis = New System.Windows.Forms.Label
        Me.lblOperacao = New System.Windows.Forms.Label
        Me.lblDataHora = New System.Windows.Forms.Label
        Me.lblCliente = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PrDataHora1 = New PRInfraStr.Controls.Gerais.prDataHora
        Me.PrDataHora2 = New PRInfraStr.Controls.Gerais.prDataHora
        Me.PrValor1 = New PRInfraStr.Controls.Gerais.prValor
        Me.PrMask1 = New PRInfraStr.Controls.Gerais.prMask
        Me.pnBotoes = New System.Windows.Forms.Panel
        Me.btnFechar = New PRInfraStr.Controls.Gerais.prButton
        Me.btnAjuda = New PRInfraStr.Controls.Gerais.prButton
        Me.prDocumentoAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.prDocumentoDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.tabContratoManutencao.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.gbContrato.SuspendLayout()
        Me.gbPlaca.SuspendLayout()
        Me.tabCredito.SuspendLayout()
        Me.gbConsorcio.SuspendLayout()
        Me.gbLiberacaoCredito.SuspendLayout()
        Me.gbParcelas.SuspendLayout()
        Me.tabAgenteDevedor.SuspendLayout()
        Me.gbDevedor.SuspendLayout()
        Me.gbAgente.SuspendLayout()
        Me.gbAtualizacao.SuspendLayout()
        Me.pnBotoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabContratoManutencao
        '
        Me.tabContratoManutencao.Controls.Add(Me.tabGeral)
        Me.tabContratoManutencao.Controls.Add(Me.tabCredito)
        Me.tabContratoManutencao.Controls.Add(Me.tabAgenteDevedor)
        Me.tabContratoManutencao.Location = New System.Drawing.Point(10, 11)
        Me.tabContratoManutencao.Name = "tabContratoManutencao"
        Me.tabContratoManutencao.SelectedIndex = 0
        Me.tabContratoManutencao.Size = New System.Drawing.Size(699, 382)
        Me.tabContratoManutencao.TabIndex = 0
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.gbContrato)
        Me.tabGeral.Controls.Add(Me.gbPlaca)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(691, 356)
        Me.tabGeral.TabIndex = 0
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'gbContrato
        '
        Me.gbContrato.Controls.Add(Me.txtNroAditivo)
        Me.gbContrato.Controls.Add(Me.txtIndices)
        Me.gbContrato.Controls.Add(Me.prValorTaxaContrato)
        Me.gbContrato.Controls.Add(Me.Label5)
        Me.gbContrato.Controls.Add(Me.prValorTaxaJuroAno)
        Me.gbContrato.Controls.Add(Me.Label4)
        Me.gbContrato.Controls.Add(Me.prValorComissao)
        Me.gbContrato.Controls.Add(Me.Label3)
        Me.gbContrato.Controls.Add(Me.prValorTaxaMora)
        Me.gbContrato.Controls.Add(Me.txtNroContrato)
        Me.gbContrato.Controls.Add(Me.prDataAditivo)
        Me.gbContrato.Controls.Add(Me.prValorIOF)
        Me.gbContrato.Controls.Add(Me.prValorFinanciado)
        Me.gbContrato.Controls.Add(Me.Label2)
        Me.gbContrato.Controls.Add(Me.prValorTaxaJuroMes)
        Me.gbContrato.Controls.Add(Me.txtPenalidade)
        Me.gbContrato.Controls.Add(Me.Label1)
        Me.gbContrato.Controls.Add(Me.prValorTaxaMulta)
        Me.gbContrato.Controls.Add(Me.cboTipoRestricao)
        Me.gbContrato.Controls.Add(Me.prDataContrato)
        Me.gbContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbContrato.Location = New System.Drawing.Point(15, 84)
        Me.gbContrato.Name = "gbContrato"
        Me.gbContrato.Size = New System.Drawing.Size(660, 261)
        Me.gbContrato.TabIndex = 1
        Me.gbContrato.TabStop = False
        Me.gbContrato.Text = "Contrato"
        '
        'txtNroAditivo
        '
        Me.txtNroAditivo.AcceptsReturn = False
        Me.txtNroAditivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroAditivo.CaracteresAceitos = ""
        Me.txtNroAditivo.CaracteresNaoAceitos = ""
        Me.txtNroAditivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroAditivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNroAditivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroAditivo.LabelText = "Número do aditivo:"
        Me.txtNroAditivo.LeftControl = 110
        Me.txtNroAditivo.Location = New System.Drawing.Point(355, 202)
        Me.txtNroAditivo.Mask = ""
        Me.txtNroAditivo.MaxLength = 0
        Me.txtNroAditivo.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNroAditivo.Multiline = False
        Me.txtNroAditivo.Name = "txtNroAditivo"
        Me.txtNroAditivo.NoBorderReadOnly = False
        Me.txtNroAditivo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroAditivo.ReadOnly = True
        Me.txtNroAditivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroAditivo.SelTextNoFoco = False
        Me.txtNroAditivo.Size = New System.Drawing.Size(232, 20)
        Me.txtNroAditivo.SomenteMaiusculas = True
        Me.txtNroAditivo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNroAditivo.TabIndex = 19
        Me.txtNroAditivo.TabStop = False
        Me.txtNroAditivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroAditivo.TextMask = ""
        Me.txtNroAditivo.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNroAditivo.ToolTipText = ""
        '
        'txtIndices
        '
        Me.txtIndices.AcceptsReturn = False
        Me.txtIndices.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIndices.CaracteresAceitos = ""
        Me.txtIndices.CaracteresNaoAceitos = ""
        Me.txtIndices.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndices.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtIndices.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIndices.LabelText = "Índices:"
        Me.txtIndices.LeftControl = 60
        Me.txtIndices.Location = New System.Drawing.Point(355, 176)
        Me.txtIndices.Mask = ""
        Me.txtIndices.MaxLength = 0
        Me.txtIndices.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtIndices.Multiline = False
        Me.txtIndices.Name = "txtIndices"
        Me.txtIndices.NoBorderReadOnly = False
        Me.txtIndices.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIndices.ReadOnly = True
        Me.txtIndices.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIndices.SelTextNoFoco = False
        Me.txtIndices.Size = New System.Drawing.Size(232, 20)
        Me.txtIndices.SomenteMaiusculas = True
        Me.txtIndices.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtIndices.TabIndex = 18
        Me.txtIndices.TabStop = False
        Me.txtIndices.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIndices.TextMask = ""
        Me.txtIndices.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtIndices.ToolTipText = ""
        '
        'prValorTaxaContrato
        '
        Me.prValorTaxaContrato.AutoTab = True
        Me.prValorTaxaContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorTaxaContrato.Decimais = CType(2, Byte)
        Me.prValorTaxaContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorTaxaContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorTaxaContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaContrato.LabelText = "Valor da taxa de contrato:"
        Me.prValorTaxaContrato.LeftControl = 140
        Me.prValorTaxaContrato.LimpaQuandoZero = True
        Me.prValorTaxaContrato.Location = New System.Drawing.Point(355, 150)
        Me.prValorTaxaContrato.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorTaxaContrato.Name = "prValorTaxaContrato"
        Me.prValorTaxaContrato.NoBorderReadOnly = False
        Me.prValorTaxaContrato.ReadOnly = True
        Me.prValorTaxaContrato.SelTextNoFoco = False
        Me.prValorTaxaContrato.Size = New System.Drawing.Size(232, 20)
        Me.prValorTaxaContrato.TabIndex = 17
        Me.prValorTaxaContrato.TabStop = False
        Me.prValorTaxaContrato.Tamanho = CType(12, Byte)
        Me.prValorTaxaContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaContrato.TextMask = "0,00"
        Me.prValorTaxaContrato.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(557, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "%"
        '
        'prValorTaxaJuroAno
        '
        Me.prValorTaxaJuroAno.AutoTab = True
        Me.prValorTaxaJuroAno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorTaxaJuroAno.Decimais = CType(3, Byte)
        Me.prValorTaxaJuroAno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorTaxaJuroAno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorTaxaJuroAno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaJuroAno.LabelText = "Taxa de juros por ano:"
        Me.prValorTaxaJuroAno.LeftControl = 125
        Me.prValorTaxaJuroAno.LimpaQuandoZero = True
        Me.prValorTaxaJuroAno.Location = New System.Drawing.Point(355, 124)
        Me.prValorTaxaJuroAno.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorTaxaJuroAno.Name = "prValorTaxaJuroAno"
        Me.prValorTaxaJuroAno.NoBorderReadOnly = False
        Me.prValorTaxaJuroAno.ReadOnly = True
        Me.prValorTaxaJuroAno.SelTextNoFoco = False
        Me.prValorTaxaJuroAno.Size = New System.Drawing.Size(196, 20)
        Me.prValorTaxaJuroAno.TabIndex = 15
        Me.prValorTaxaJuroAno.TabStop = False
        Me.prValorTaxaJuroAno.Tamanho = CType(12, Byte)
        Me.prValorTaxaJuroAno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaJuroAno.TextMask = "0,000"
        Me.prValorTaxaJuroAno.ToolTipText = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(510, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "%"
        '
        'prValorComissao
        '
        Me.prValorComissao.AutoTab = True
        Me.prValorComissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorComissao.Decimais = CType(3, Byte)
        Me.prValorComissao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorComissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorComissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorComissao.LabelText = "Comissão:"
        Me.prValorComissao.LeftControl = 70
        Me.prValorComissao.LimpaQuandoZero = True
        Me.prValorComissao.Location = New System.Drawing.Point(355, 72)
        Me.prValorComissao.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorComissao.Name = "prValorComissao"
        Me.prValorComissao.NoBorderReadOnly = False
        Me.prValorComissao.ReadOnly = True
        Me.prValorComissao.SelTextNoFoco = False
        Me.prValorComissao.Size = New System.Drawing.Size(149, 20)
        Me.prValorComissao.TabIndex = 13
        Me.prValorComissao.TabStop = False
        Me.prValorComissao.Tamanho = CType(12, Byte)
        Me.prValorComissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorComissao.TextMask = "0,000"
        Me.prValorComissao.ToolTipText = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(536, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "%"
        '
        'prValorTaxaMora
        '
        Me.prValorTaxaMora.AutoTab = True
        Me.prValorTaxaMora.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorTaxaMora.Decimais = CType(3, Byte)
        Me.prValorTaxaMora.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorTaxaMora.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorTaxaMora.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaMora.LabelText = "Taxa de mora:"
        Me.prValorTaxaMora.LeftControl = 90
        Me.prValorTaxaMora.LimpaQuandoZero = True
        Me.prValorTaxaMora.Location = New System.Drawing.Point(355, 46)
        Me.prValorTaxaMora.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorTaxaMora.Name = "prValorTaxaMora"
        Me.prValorTaxaMora.NoBorderReadOnly = False
        Me.prValorTaxaMora.ReadOnly = True
        Me.prValorTaxaMora.SelTextNoFoco = False
        Me.prValorTaxaMora.Size = New System.Drawing.Size(175, 20)
        Me.prValorTaxaMora.TabIndex = 11
        Me.prValorTaxaMora.TabStop = False
        Me.prValorTaxaMora.Tamanho = CType(12, Byte)
        Me.prValorTaxaMora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaMora.TextMask = "0,000"
        Me.prValorTaxaMora.ToolTipText = ""
        '
        'txtNroContrato
        '
        Me.txtNroContrato.AcceptsReturn = False
        Me.txtNroContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroContrato.CaracteresAceitos = ""
        Me.txtNroContrato.CaracteresNaoAceitos = ""
        Me.txtNroContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNroContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.LabelText = "Número do contrato:"
        Me.txtNroContrato.LeftControl = 120
        Me.txtNroContrato.Location = New System.Drawing.Point(355, 19)
        Me.txtNroContrato.Mask = ""
        Me.txtNroContrato.MaxLength = 0
        Me.txtNroContrato.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNroContrato.Multiline = False
        Me.txtNroContrato.Name = "txtNroContrato"
        Me.txtNroContrato.NoBorderReadOnly = False
        Me.txtNroContrato.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroContrato.ReadOnly = True
        Me.txtNroContrato.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroContrato.SelTextNoFoco = False
        Me.txtNroContrato.Size = New System.Drawing.Size(284, 20)
        Me.txtNroContrato.SomenteMaiusculas = True
        Me.txtNroContrato.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNroContrato.TabIndex = 10
        Me.txtNroContrato.TabStop = False
        Me.txtNroContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.TextMask = ""
        Me.txtNroContrato.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNroContrato.ToolTipText = ""
        '
        'prDataAditivo
        '
        Me.prDataAditivo.AutoTab = False
        Me.prDataAditivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataAditivo.DataMaxima = ""
        Me.prDataAditivo.DataMinima = ""
        Me.prDataAditivo.ExibeCalendario = False
        Me.prDataAditivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDataAditivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDataAditivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataAditivo.LabelText = "Data aditivo:"
        Me.prDataAditivo.LeftControl = 80
        Me.prDataAditivo.Location = New System.Drawing.Point(14, 202)
        Me.prDataAditivo.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDataAditivo.Name = "prDataAditivo"
        Me.prDataAditivo.NoBorderReadOnly = False
        Me.prDataAditivo.Obrigatorio = False
        Me.prDataAditivo.ReadOnly = True
        Me.prDataAditivo.SelTextNoFoco = False
        Me.prDataAditivo.Size = New System.Drawing.Size(150, 20)
        Me.prDataAditivo.TabIndex = 9
        Me.prDataAditivo.TabStop = False
        Me.prDataAditivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataAditivo.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataAditivo.ToolTipText = ""
        '
        'prValorIOF
        '
        Me.prValorIOF.AutoTab = True
        Me.prValorIOF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorIOF.Decimais = CType(2, Byte)
        Me.prValorIOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorIOF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorIOF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorIOF.LabelText = "Valor IOF:"
        Me.prValorIOF.LeftControl = 65
        Me.prValorIOF.LimpaQuandoZero = True
        Me.prValorIOF.Location = New System.Drawing.Point(14, 176)
        Me.prValorIOF.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorIOF.Name = "prValorIOF"
        Me.prValorIOF.NoBorderReadOnly = False
        Me.prValorIOF.ReadOnly = True
        Me.prValorIOF.SelTextNoFoco = False
        Me.prValorIOF.Size = New System.Drawing.Size(164, 20)
        Me.prValorIOF.TabIndex = 8
        Me.prValorIOF.TabStop = False
        Me.prValorIOF.Tamanho = CType(12, Byte)
        Me.prValorIOF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorIOF.TextMask = "0,00"
        Me.prValorIOF.ToolTipText = ""
        '
        'prValorFinanciado
        '
        Me.prValorFinanciado.AutoTab = True
        Me.prValorFinanciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorFinanciado.Decimais = CType(2, Byte)
        Me.prValorFinanciado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorFinanciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorFinanciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorFinanciado.LabelText = "Valor financiado:"
        Me.prValorFinanciado.LeftControl = 100
        Me.prValorFinanciado.LimpaQuandoZero = True
        Me.prValorFinanciado.Location = New System.Drawing.Point(14, 150)
        Me.prValorFinanciado.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorFinanciado.Name = "prValorFinanciado"
        Me.prValorFinanciado.NoBorderReadOnly = False
        Me.prValorFinanciado.ReadOnly = True
        Me.prValorFinanciado.SelTextNoFoco = False
        Me.prValorFinanciado.Size = New System.Drawing.Size(197, 20)
        Me.prValorFinanciado.TabIndex = 7
        Me.prValorFinanciado.TabStop = False
        Me.prValorFinanciado.Tamanho = CType(12, Byte)
        Me.prValorFinanciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorFinanciado.TextMask = "0,00"
        Me.prValorFinanciado.ToolTipText = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(217, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "%"
        '
        'prValorTaxaJuroMes
        '
        Me.prValorTaxaJuroMes.AutoTab = True
        Me.prValorTaxaJuroMes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorTaxaJuroMes.Decimais = CType(3, Byte)
        Me.prValorTaxaJuroMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorTaxaJuroMes.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorTaxaJuroMes.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaJuroMes.LabelText = "Taxa de juros por mês:"
        Me.prValorTaxaJuroMes.LeftControl = 130
        Me.prValorTaxaJuroMes.LimpaQuandoZero = True
        Me.prValorTaxaJuroMes.Location = New System.Drawing.Point(14, 124)
        Me.prValorTaxaJuroMes.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorTaxaJuroMes.Name = "prValorTaxaJuroMes"
        Me.prValorTaxaJuroMes.NoBorderReadOnly = False
        Me.prValorTaxaJuroMes.ReadOnly = True
        Me.prValorTaxaJuroMes.SelTextNoFoco = False
        Me.prValorTaxaJuroMes.Size = New System.Drawing.Size(197, 20)
        Me.prValorTaxaJuroMes.TabIndex = 5
        Me.prValorTaxaJuroMes.TabStop = False
        Me.prValorTaxaJuroMes.Tamanho = CType(12, Byte)
        Me.prValorTaxaJuroMes.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaJuroMes.TextMask = "0,000"
        Me.prValorTaxaJuroMes.ToolTipText = ""
        '
        'txtPenalidade
        '
        Me.txtPenalidade.AcceptsReturn = False
        Me.txtPenalidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPenalidade.CaracteresAceitos = ""
        Me.txtPenalidade.CaracteresNaoAceitos = ""
        Me.txtPenalidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPenalidade.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtPenalidade.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPenalidade.LabelText = "Penalidade:"
        Me.txtPenalidade.LeftControl = 80
        Me.txtPenalidade.Location = New System.Drawing.Point(14, 98)
        Me.txtPenalidade.Mask = ""
        Me.txtPenalidade.MaxLength = 0
        Me.txtPenalidade.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtPenalidade.Multiline = False
        Me.txtPenalidade.Name = "txtPenalidade"
        Me.txtPenalidade.NoBorderReadOnly = False
        Me.txtPenalidade.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPenalidade.ReadOnly = True
        Me.txtPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPenalidade.SelTextNoFoco = False
        Me.txtPenalidade.Size = New System.Drawing.Size(316, 20)
        Me.txtPenalidade.SomenteMaiusculas = True
        Me.txtPenalidade.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtPenalidade.TabIndex = 4
        Me.txtPenalidade.TabStop = False
        Me.txtPenalidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPenalidade.TextMask = ""
        Me.txtPenalidade.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtPenalidade.ToolTipText = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "%"
        '
        'prValorTaxaMulta
        '
        Me.prValorTaxaMulta.AutoTab = True
        Me.prValorTaxaMulta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValorTaxaMulta.Decimais = CType(3, Byte)
        Me.prValorTaxaMulta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValorTaxaMulta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValorTaxaMulta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaMulta.LabelText = "Taxa de multa:"
        Me.prValorTaxaMulta.LeftControl = 90
        Me.prValorTaxaMulta.LimpaQuandoZero = True
        Me.prValorTaxaMulta.Location = New System.Drawing.Point(14, 72)
        Me.prValorTaxaMulta.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValorTaxaMulta.Name = "prValorTaxaMulta"
        Me.prValorTaxaMulta.NoBorderReadOnly = False
        Me.prValorTaxaMulta.ReadOnly = True
        Me.prValorTaxaMulta.SelTextNoFoco = False
        Me.prValorTaxaMulta.Size = New System.Drawing.Size(148, 20)
        Me.prValorTaxaMulta.TabIndex = 2
        Me.prValorTaxaMulta.TabStop = False
        Me.prValorTaxaMulta.Tamanho = CType(12, Byte)
        Me.prValorTaxaMulta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValorTaxaMulta.TextMask = "0,000"
        Me.prValorTaxaMulta.ToolTipText = ""
        '
        'cboTipoRestricao
        '
        Me.cboTipoRestricao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoRestricao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoRestricao.ColDelim = ";"
        Me.cboTipoRestricao.DisplayMember = ""
        Me.cboTipoRestricao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboTipoRestricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoRestricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoRestricao.LabelText = "Tipo restrição:"
        Me.cboTipoRestricao.LeftControl = 90
        Me.cboTipoRestricao.Location = New System.Drawing.Point(14, 45)
        Me.cboTipoRestricao.MaxLength = 0
        Me.cboTipoRestricao.Name = "cboTipoRestricao"
        Me.cboTipoRestricao.NomeChaveHistorico = ""
        Me.cboTipoRestricao.ReadOnly = True
        Me.cboTipoRestricao.Size = New System.Drawing.Size(316, 21)
        Me.cboTipoRestricao.SomenteMaiusculas = False
        Me.cboTipoRestricao.Sorted = False
        Me.cboTipoRestricao.TabIndex = 1
        Me.cboTipoRestricao.TabStop = False
        Me.cboTipoRestricao.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.cboTipoRestricao.ToolTipText = ""
        Me.cboTipoRestricao.UsarHistorico = False
        Me.cboTipoRestricao.ValueCol = 0
        Me.cboTipoRestricao.ValueMember = ""
        '
        'prDataContrato
        '
        Me.prDataContrato.AutoTab = False
        Me.prDataContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataContrato.DataMaxima = ""
        Me.prDataContrato.DataMinima = ""
        Me.prDataContrato.ExibeCalendario = False
        Me.prDataContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDataContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDataContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataContrato.LabelText = "Data:"
        Me.prDataContrato.LeftControl = 50
        Me.prDataContrato.Location = New System.Drawing.Point(14, 19)
        Me.prDataContrato.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDataContrato.Name = "prDataContrato"
        Me.prDataContrato.NoBorderReadOnly = False
        Me.prDataContrato.Obrigatorio = False
        Me.prDataContrato.ReadOnly = True
        Me.prDataContrato.SelTextNoFoco = False
        Me.prDataContrato.Size = New System.Drawing.Size(132, 20)
        Me.prDataContrato.TabIndex = 0
        Me.prDataContrato.TabStop = False
        Me.prDataContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataContrato.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataContrato.ToolTipText = ""
        '
        'gbPlaca
        '
        Me.gbPlaca.Controls.Add(Me.txtUfPlaca)
        Me.gbPlaca.Controls.Add(Me.prChassi)
        Me.gbPlaca.Controls.Add(Me.prPlaca)
        Me.gbPlaca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPlaca.Location = New System.Drawing.Point(15, 21)
        Me.gbPlaca.Name = "gbPlaca"
        Me.gbPlaca.Size = New System.Drawing.Size(661, 57)
        Me.gbPlaca.TabIndex = 0
        Me.gbPlaca.TabStop = False
        Me.gbPlaca.Text = "Placa"
        '
        'txtUfPlaca
        '
        Me.txtUfPlaca.AcceptsReturn = False
        Me.txtUfPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUfPlaca.CaracteresAceitos = ""
        Me.txtUfPlaca.CaracteresNaoAceitos = ""
        Me.txtUfPlaca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUfPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtUfPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUfPlaca.LabelText = "UF Placa:"
        Me.txtUfPlaca.LeftControl = 70
        Me.txtUfPlaca.Location = New System.Drawing.Point(501, 19)
        Me.txtUfPlaca.Mask = ""
        Me.txtUfPlaca.MaxLength = 0
        Me.txtUfPlaca.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtUfPlaca.Multiline = False
        Me.txtUfPlaca.Name = "txtUfPlaca"
        Me.txtUfPlaca.NoBorderReadOnly = False
        Me.txtUfPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUfPlaca.ReadOnly = True
        Me.txtUfPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUfPlaca.SelTextNoFoco = False
        Me.txtUfPlaca.Size = New System.Drawing.Size(108, 20)
        Me.txtUfPlaca.SomenteMaiusculas = True
        Me.txtUfPlaca.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtUfPlaca.TabIndex = 2
        Me.txtUfPlaca.TabStop = False
        Me.txtUfPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUfPlaca.TextMask = ""
        Me.txtUfPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtUfPlaca.ToolTipText = ""
        '
        'prChassi
        '
        Me.prChassi.AceitaAsterisco = False
        Me.prChassi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prChassi.LabelText = "Chassi:"
        Me.prChassi.LeftControl = 50
        Me.prChassi.Location = New System.Drawing.Point(213, 19)
        Me.prChassi.Name = "prChassi"
        Me.prChassi.ReadOnly = True
        Me.prChassi.Size = New System.Drawing.Size(266, 21)
        Me.prChassi.TabIndex = 1
        Me.prChassi.TabStop = False
        Me.prChassi.Tipo = PRInfraStr.Controls.TipoDigitacao.Combo
        Me.prChassi.ToolTipText = ""
        '
        'prPlaca
        '
        Me.prPlaca.Estrangeira = False
        Me.prPlaca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prPlaca.LabelText = "Placa:"
        Me.prPlaca.LeftControl = 50
        Me.prPlaca.Location = New System.Drawing.Point(17, 19)
        Me.prPlaca.Name = "prPlaca"
        Me.prPlaca.ReadOnly = True
        Me.prPlaca.Size = New System.Drawing.Size(164, 21)
        Me.prPlaca.TabIndex = 0
        Me.prPlaca.TabStop = False
        Me.prPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.Combo
        Me.prPlaca.ToolTipText = ""
        '
        'tabCredito
        '
        Me.tabCredito.Controls.Add(Me.gbConsorcio)
        Me.tabCredito.Controls.Add(Me.gbLiberacaoCredito)
        Me.tabCredito.Controls.Add(Me.gbParcelas)
        Me.tabCredito.Location = New System.Drawing.Point(4, 22)
        Me.tabCredito.Name = "tabCredito"
        Me.tabCredito.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCredito.Size = New System.Drawing.Size(691, 356)
        Me.tabCredito.TabIndex = 1
        Me.tabCredito.Text = "Crédito"
        Me.tabCredito.UseVisualStyleBackColor = True
        '
        'gbConsorcio
        '
        Me.gbConsorcio.Controls.Add(Me.txtNroCota)
        Me.gbConsorcio.Controls.Add(Me.txtNroGrupo)
        Me.gbConsorcio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbConsorcio.Location = New System.Drawing.Point(15, 145)
        Me.gbConsorcio.Name = "gbConsorcio"
        Me.gbConsorcio.Size = New System.Drawing.Size(658, 55)
        Me.gbConsorcio.TabIndex = 3
        Me.gbConsorcio.TabStop = False
        Me.gbConsorcio.Text = "Consórcio"
        '
        'txtNroCota
        '
        Me.txtNroCota.AcceptsReturn = False
        Me.txtNroCota.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroCota.CaracteresAceitos = ""
        Me.txtNroCota.CaracteresNaoAceitos = ""
        Me.txtNroCota.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroCota.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNroCota.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroCota.LabelText = "Número da cota:"
        Me.txtNroCota.LeftControl = 95
        Me.txtNroCota.Location = New System.Drawing.Point(241, 23)
        Me.txtNroCota.Mask = ""
        Me.txtNroCota.MaxLength = 0
        Me.txtNroCota.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNroCota.Multiline = False
        Me.txtNroCota.Name = "txtNroCota"
        Me.txtNroCota.NoBorderReadOnly = False
        Me.txtNroCota.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroCota.ReadOnly = True
        Me.txtNroCota.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroCota.SelTextNoFoco = False
        Me.txtNroCota.Size = New System.Drawing.Size(170, 20)
        Me.txtNroCota.SomenteMaiusculas = True
        Me.txtNroCota.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNroCota.TabIndex = 1
        Me.txtNroCota.TabStop = False
        Me.txtNroCota.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroCota.TextMask = ""
        Me.txtNroCota.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNroCota.ToolTipText = ""
        '
        'txtNroGrupo
        '
        Me.txtNroGrupo.AcceptsReturn = False
        Me.txtNroGrupo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroGrupo.CaracteresAceitos = ""
        Me.txtNroGrupo.CaracteresNaoAceitos = ""
        Me.txtNroGrupo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroGrupo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNroGrupo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroGrupo.LabelText = "Número do grupo:"
        Me.txtNroGrupo.LeftControl = 100
        Me.txtNroGrupo.Location = New System.Drawing.Point(15, 23)
        Me.txtNroGrupo.Mask = ""
        Me.txtNroGrupo.MaxLength = 0
        Me.txtNroGrupo.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNroGrupo.Multiline = False
        Me.txtNroGrupo.Name = "txtNroGrupo"
        Me.txtNroGrupo.NoBorderReadOnly = False
        Me.txtNroGrupo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroGrupo.ReadOnly = True
        Me.txtNroGrupo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroGrupo.SelTextNoFoco = False
        Me.txtNroGrupo.Size = New System.Drawing.Size(181, 20)
        Me.txtNroGrupo.SomenteMaiusculas = True
        Me.txtNroGrupo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNroGrupo.TabIndex = 0
        Me.txtNroGrupo.TabStop = False
        Me.txtNroGrupo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroGrupo.TextMask = ""
        Me.txtNroGrupo.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNroGrupo.ToolTipText = ""
        '
        'gbLiberacaoCredito
        '
        Me.gbLiberacaoCredito.Controls.Add(Me.cboLibCreditoMunicipio)
        Me.gbLiberacaoCredito.Controls.Add(Me.cboUFLibCredito)
        Me.gbLiberacaoCredito.Controls.Add(Me.prDataLibCredito)
        Me.gbLiberacaoCredito.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbLiberacaoCredito.Location = New System.Drawing.Point(15, 84)
        Me.gbLiberacaoCredito.Name = "gbLiberacaoCredito"
        Me.gbLiberacaoCredito.Size = New System.Drawing.Size(656, 55)
        Me.gbLiberacaoCredito.TabIndex = 2
        Me.gbLiberacaoCredito.TabStop = False
        Me.gbLiberacaoCredito.Text = "Liberação de Crédito"
        '
        'cboLibCreditoMunicipio
        '
        Me.cboLibCreditoMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboLibCreditoMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboLibCreditoMunicipio.ColDelim = ";"
        Me.cboLibCreditoMunicipio.DisplayMember = ""
        Me.cboLibCreditoMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboLibCreditoMunicipio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLibCreditoMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboLibCreditoMunicipio.LabelText = "Município:"
        Me.cboLibCreditoMunicipio.LeftControl = 70
        Me.cboLibCreditoMunicipio.Location = New System.Drawing.Point(267, 19)
        Me.cboLibCreditoMunicipio.MaxLength = 0
        Me.cboLibCreditoMunicipio.Name = "cboLibCreditoMunicipio"
        Me.cboLibCreditoMunicipio.NomeChaveHistorico = ""
        Me.cboLibCreditoMunicipio.ReadOnly = True
        Me.cboLibCreditoMunicipio.Size = New System.Drawing.Size(271, 21)
        Me.cboLibCreditoMunicipio.SomenteMaiusculas = False
        Me.cboLibCreditoMunicipio.Sorted = False
        Me.cboLibCreditoMunicipio.TabIndex = 2
        Me.cboLibCreditoMunicipio.TabStop = False
        Me.cboLibCreditoMunicipio.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.cboLibCreditoMunicipio.ToolTipText = ""
        Me.cboLibCreditoMunicipio.UsarHistorico = False
        Me.cboLibCreditoMunicipio.ValueCol = 0
        Me.cboLibCreditoMunicipio.ValueMember = ""
        '
        'cboUFLibCredito
        '
        Me.cboUFLibCredito.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboUFLibCredito.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboUFLibCredito.ColDelim = ";"
        Me.cboUFLibCredito.DisplayMember = ""
        Me.cboUFLibCredito.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboUFLibCredito.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUFLibCredito.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboUFLibCredito.LabelText = "UF:"
        Me.cboUFLibCredito.LeftControl = 35
        Me.cboUFLibCredito.Location = New System.Drawing.Point(150, 19)
        Me.cboUFLibCredito.MaxLength = 0
        Me.cboUFLibCredito.Name = "cboUFLibCredito"
        Me.cboUFLibCredito.NomeChaveHistorico = ""
        Me.cboUFLibCredito.ReadOnly = True
        Me.cboUFLibCredito.Size = New System.Drawing.Size(97, 21)
        Me.cboUFLibCredito.SomenteMaiusculas = False
        Me.cboUFLibCredito.Sorted = False
        Me.cboUFLibCredito.TabIndex = 1
        Me.cboUFLibCredito.TabStop = False
        Me.cboUFLibCredito.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.cboUFLibCredito.ToolTipText = ""
        Me.cboUFLibCredito.UsarHistorico = False
        Me.cboUFLibCredito.ValueCol = 0
        Me.cboUFLibCredito.ValueMember = ""
        '
        'prDataLibCredito
        '
        Me.prDataLibCredito.AutoTab = False
        Me.prDataLibCredito.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLibCredito.DataMaxima = ""
        Me.prDataLibCredito.DataMinima = ""
        Me.prDataLibCredito.ExibeCalendario = False
        Me.prDataLibCredito.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDataLibCredito.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDataLibCredito.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataLibCredito.LabelText = "Data:"
        Me.prDataLibCredito.LeftControl = 40
        Me.prDataLibCredito.Location = New System.Drawing.Point(13, 20)
        Me.prDataLibCredito.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDataLibCredito.Name = "prDataLibCredito"
        Me.prDataLibCredito.NoBorderReadOnly = False
        Me.prDataLibCredito.Obrigatorio = False
        Me.prDataLibCredito.ReadOnly = True
        Me.prDataLibCredito.SelTextNoFoco = False
        Me.prDataLibCredito.Size = New System.Drawing.Size(120, 20)
        Me.prDataLibCredito.TabIndex = 0
        Me.prDataLibCredito.TabStop = False
        Me.prDataLibCredito.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataLibCredito.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataLibCredito.ToolTipText = ""
        '
        'gbParcelas
        '
        Me.gbParcelas.Controls.Add(Me.prDataUltimaParc)
        Me.gbParcelas.Controls.Add(Me.prDataPriParc)
        Me.gbParcelas.Controls.Add(Me.prValor)
        Me.gbParcelas.Controls.Add(Me.txtQuantidade)
        Me.gbParcelas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbParcelas.Location = New System.Drawing.Point(15, 25)
        Me.gbParcelas.Name = "gbParcelas"
        Me.gbParcelas.Size = New System.Drawing.Size(656, 53)
        Me.gbParcelas.TabIndex = 1
        Me.gbParcelas.TabStop = False
        Me.gbParcelas.Text = "Parcelas"
        '
        'prDataUltimaParc
        '
        Me.prDataUltimaParc.AutoTab = False
        Me.prDataUltimaParc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataUltimaParc.DataMaxima = ""
        Me.prDataUltimaParc.DataMinima = ""
        Me.prDataUltimaParc.ExibeCalendario = False
        Me.prDataUltimaParc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDataUltimaParc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDataUltimaParc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataUltimaParc.LabelText = "Última parcela:"
        Me.prDataUltimaParc.LeftControl = 85
        Me.prDataUltimaParc.Location = New System.Drawing.Point(463, 19)
        Me.prDataUltimaParc.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDataUltimaParc.Name = "prDataUltimaParc"
        Me.prDataUltimaParc.NoBorderReadOnly = False
        Me.prDataUltimaParc.Obrigatorio = False
        Me.prDataUltimaParc.ReadOnly = True
        Me.prDataUltimaParc.SelTextNoFoco = False
        Me.prDataUltimaParc.Size = New System.Drawing.Size(154, 20)
        Me.prDataUltimaParc.TabIndex = 6
        Me.prDataUltimaParc.TabStop = False
        Me.prDataUltimaParc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataUltimaParc.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataUltimaParc.ToolTipText = ""
        '
        'prDataPriParc
        '
        Me.prDataPriParc.AutoTab = False
        Me.prDataPriParc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataPriParc.DataMaxima = ""
        Me.prDataPriParc.DataMinima = ""
        Me.prDataPriParc.ExibeCalendario = False
        Me.prDataPriParc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDataPriParc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDataPriParc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataPriParc.LabelText = "1ª parcela:"
        Me.prDataPriParc.LeftControl = 65
        Me.prDataPriParc.Location = New System.Drawing.Point(301, 19)
        Me.prDataPriParc.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDataPriParc.Name = "prDataPriParc"
        Me.prDataPriParc.NoBorderReadOnly = False
        Me.prDataPriParc.Obrigatorio = False
        Me.prDataPriParc.ReadOnly = True
        Me.prDataPriParc.SelTextNoFoco = False
        Me.prDataPriParc.Size = New System.Drawing.Size(139, 20)
        Me.prDataPriParc.TabIndex = 5
        Me.prDataPriParc.TabStop = False
        Me.prDataPriParc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataPriParc.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDataPriParc.ToolTipText = ""
        '
        'prValor
        '
        Me.prValor.AutoTab = True
        Me.prValor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValor.Decimais = CType(2, Byte)
        Me.prValor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prValor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prValor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValor.LabelText = "Valor:"
        Me.prValor.LeftControl = 40
        Me.prValor.LimpaQuandoZero = True
        Me.prValor.Location = New System.Drawing.Point(154, 19)
        Me.prValor.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prValor.Name = "prValor"
        Me.prValor.NoBorderReadOnly = False
        Me.prValor.ReadOnly = True
        Me.prValor.SelTextNoFoco = False
        Me.prValor.Size = New System.Drawing.Size(126, 20)
        Me.prValor.TabIndex = 4
        Me.prValor.TabStop = False
        Me.prValor.Tamanho = CType(12, Byte)
        Me.prValor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValor.TextMask = "0,00"
        Me.prValor.ToolTipText = ""
        '
        'txtQuantidade
        '
        Me.txtQuantidade.AcceptsReturn = False
        Me.txtQuantidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQuantidade.CaracteresAceitos = ""
        Me.txtQuantidade.CaracteresNaoAceitos = ""
        Me.txtQuantidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantidade.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtQuantidade.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQuantidade.LabelText = "Quantidade:"
        Me.txtQuantidade.LeftControl = 70
        Me.txtQuantidade.Location = New System.Drawing.Point(17, 19)
        Me.txtQuantidade.Mask = ""
        Me.txtQuantidade.MaxLength = 0
        Me.txtQuantidade.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtQuantidade.Multiline = False
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.NoBorderReadOnly = False
        Me.txtQuantidade.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQuantidade.ReadOnly = True
        Me.txtQuantidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQuantidade.SelTextNoFoco = False
        Me.txtQuantidade.Size = New System.Drawing.Size(120, 20)
        Me.txtQuantidade.SomenteMaiusculas = True
        Me.txtQuantidade.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtQuantidade.TabIndex = 2
        Me.txtQuantidade.TabStop = False
        Me.txtQuantidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQuantidade.TextMask = ""
        Me.txtQuantidade.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtQuantidade.ToolTipText = ""
        '
        'tabAgenteDevedor
        '
        Me.tabAgenteDevedor.Controls.Add(Me.gbDevedor)
        Me.tabAgenteDevedor.Controls.Add(Me.gbAgente)
        Me.tabAgenteDevedor.Location = New System.Drawing.Point(4, 22)
        Me.tabAgenteDevedor.Name = "tabAgenteDevedor"
        Me.tabAgenteDevedor.Size = New System.Drawing.Size(691, 356)
        Me.tabAgenteDevedor.TabIndex = 2
        Me.tabAgenteDevedor.Text = "Agente / Devedor"
        Me.tabAgenteDevedor.UseVisualStyleBackColor = True
        '
        'gbDevedor
        '
        Me.gbDevedor.Controls.Add(Me.prDocumentoDevedor)
        Me.gbDevedor.Controls.Add(Me.txtNomeDevedor)
        Me.gbDevedor.Controls.Add(Me.txtTelefoneDevedor)
        Me.gbDevedor.Controls.Add(Me.txtDDDDevedor)
        Me.gbDevedor.Controls.Add(Me.Label6)
        Me.gbDevedor.Controls.Add(Me.prEndDevedor)
        Me.gbDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDevedor.Location = New System.Drawing.Point(15, 183)
        Me.gbDevedor.Name = "gbDevedor"
        Me.gbDevedor.Size = New System.Drawing.Size(656, 140)
        Me.gbDevedor.TabIndex = 3
        Me.gbDevedor.TabStop = False
        Me.gbDevedor.Text = "Devedor"
        '
        'txtNomeDevedor
        '
        Me.txtNomeDevedor.AcceptsReturn = False
        Me.txtNomeDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeDevedor.CaracteresAceitos = ""
        Me.txtNomeDevedor.CaracteresNaoAceitos = ""
        Me.txtNomeDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeDevedor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeDevedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeDevedor.LabelText = "Nome:"
        Me.txtNomeDevedor.LeftControl = 76
        Me.txtNomeDevedor.Location = New System.Drawing.Point(11, 27)
        Me.txtNomeDevedor.Mask = ""
        Me.txtNomeDevedor.MaxLength = 0
        Me.txtNomeDevedor.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNomeDevedor.Multiline = False
        Me.txtNomeDevedor.Name = "txtNomeDevedor"
        Me.txtNomeDevedor.NoBorderReadOnly = False
        Me.txtNomeDevedor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeDevedor.ReadOnly = True
        Me.txtNomeDevedor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeDevedor.SelTextNoFoco = False
        Me.txtNomeDevedor.Size = New System.Drawing.Size(455, 20)
        Me.txtNomeDevedor.SomenteMaiusculas = True
        Me.txtNomeDevedor.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNomeDevedor.TabIndex = 17
        Me.txtNomeDevedor.TabStop = False
        Me.txtNomeDevedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeDevedor.TextMask = ""
        Me.txtNomeDevedor.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNomeDevedor.ToolTipText = ""
        '
        'txtTelefoneDevedor
        '
        Me.txtTelefoneDevedor.AcceptsReturn = False
        Me.txtTelefoneDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTelefoneDevedor.CaracteresAceitos = ""
        Me.txtTelefoneDevedor.CaracteresNaoAceitos = ""
        Me.txtTelefoneDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefoneDevedor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTelefoneDevedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefoneDevedor.LabelText = ""
        Me.txtTelefoneDevedor.LeftControl = 0
        Me.txtTelefoneDevedor.Location = New System.Drawing.Point(472, 53)
        Me.txtTelefoneDevedor.Mask = ""
        Me.txtTelefoneDevedor.MaxLength = 0
        Me.txtTelefoneDevedor.MinimumSize = New System.Drawing.Size(8, 20)
        Me.txtTelefoneDevedor.Multiline = False
        Me.txtTelefoneDevedor.Name = "txtTelefoneDevedor"
        Me.txtTelefoneDevedor.NoBorderReadOnly = False
        Me.txtTelefoneDevedor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTelefoneDevedor.ReadOnly = True
        Me.txtTelefoneDevedor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTelefoneDevedor.SelTextNoFoco = False
        Me.txtTelefoneDevedor.Size = New System.Drawing.Size(121, 20)
        Me.txtTelefoneDevedor.SomenteMaiusculas = True
        Me.txtTelefoneDevedor.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtTelefoneDevedor.TabIndex = 16
        Me.txtTelefoneDevedor.TabStop = False
        Me.txtTelefoneDevedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefoneDevedor.TextMask = ""
        Me.txtTelefoneDevedor.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtTelefoneDevedor.ToolTipText = ""
        '
        'txtDDDDevedor
        '
        Me.txtDDDDevedor.AcceptsReturn = False
        Me.txtDDDDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDDDDevedor.CaracteresAceitos = ""
        Me.txtDDDDevedor.CaracteresNaoAceitos = ""
        Me.txtDDDDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDDDDevedor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDDDDevedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDDDDevedor.LabelText = "Telefone:"
        Me.txtDDDDevedor.LeftControl = 62
        Me.txtDDDDevedor.Location = New System.Drawing.Point(348, 53)
        Me.txtDDDDevedor.Mask = ""
        Me.txtDDDDevedor.MaxLength = 0
        Me.txtDDDDevedor.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtDDDDevedor.Multiline = False
        Me.txtDDDDevedor.Name = "txtDDDDevedor"
        Me.txtDDDDevedor.NoBorderReadOnly = False
        Me.txtDDDDevedor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDDDDevedor.ReadOnly = True
        Me.txtDDDDevedor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDDDDevedor.SelTextNoFoco = False
        Me.txtDDDDevedor.Size = New System.Drawing.Size(118, 20)
        Me.txtDDDDevedor.SomenteMaiusculas = True
        Me.txtDDDDevedor.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtDDDDevedor.TabIndex = 15
        Me.txtDDDDevedor.TabStop = False
        Me.txtDDDDevedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDDDDevedor.TextMask = ""
        Me.txtDDDDevedor.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtDDDDevedor.ToolTipText = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Endereço:"
        '
        'prEndDevedor
        '
        Me.prEndDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEndDevedor.EstiloEdicao = PRInfraStr.Controls.Enderecos.prEndereco.EstilosDeEdicaoDeEndereco.EndCorreios
        Me.prEndDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prEndDevedor.LabelText = "Endereço:"
        Me.prEndDevedor.LeftControl = 0.0!
        Me.prEndDevedor.Location = New System.Drawing.Point(87, 79)
        Me.prEndDevedor.LogradouroObrigatorio = True
        Me.prEndDevedor.MostraCEPePesquisaCEP = True
        Me.prEndDevedor.MostrarEnderecosIncompletos = True
        Me.prEndDevedor.MostrarSomenteComBairro = False
        Me.prEndDevedor.Name = "prEndDevedor"
        Me.prEndDevedor.ObrigarCodigoLogradouro = True
        Me.prEndDevedor.OptEstadualDefault = False
        Me.prEndDevedor.ReadOnly = True
        Me.prEndDevedor.ReadOnlyMunicipio = False
        Me.prEndDevedor.Size = New System.Drawing.Size(544, 48)
        Me.prEndDevedor.TabIndex = 7
        Me.prEndDevedor.TipoCapturaEndereco = PRInfraStr.Controls.Enderecos.prEndereco.TiposDeCapturaDeEndereco.EndGeograficaNome
        Me.prEndDevedor.ToolTipText = ""
        '
        'gbAgente
        '
        Me.gbAgente.Controls.Add(Me.prDocumentoAgente)
        Me.gbAgente.Controls.Add(Me.txtTelefoneAgente)
        Me.gbAgente.Controls.Add(Me.txtDDDAgente)
        Me.gbAgente.Controls.Add(Me.txtNomeAgente)
        Me.gbAgente.Controls.Add(Me.Label7)
        Me.gbAgente.Controls.Add(Me.prEnderecoAgente)
        Me.gbAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAgente.Location = New System.Drawing.Point(15, 25)
        Me.gbAgente.Name = "gbAgente"
        Me.gbAgente.Size = New System.Drawing.Size(656, 139)
        Me.gbAgente.TabIndex = 2
        Me.gbAgente.TabStop = False
        Me.gbAgente.Text = "Agente"
        '
        'txtTelefoneAgente
        '
        Me.txtTelefoneAgente.AcceptsReturn = False
        Me.txtTelefoneAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTelefoneAgente.CaracteresAceitos = ""
        Me.txtTelefoneAgente.CaracteresNaoAceitos = ""
        Me.txtTelefoneAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefoneAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTelefoneAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefoneAgente.LabelText = ""
        Me.txtTelefoneAgente.LeftControl = 0
        Me.txtTelefoneAgente.Location = New System.Drawing.Point(469, 55)
        Me.txtTelefoneAgente.Mask = ""
        Me.txtTelefoneAgente.MaxLength = 0
        Me.txtTelefoneAgente.MinimumSize = New System.Drawing.Size(7, 20)
        Me.txtTelefoneAgente.Multiline = False
        Me.txtTelefoneAgente.Name = "txtTelefoneAgente"
        Me.txtTelefoneAgente.NoBorderReadOnly = False
        Me.txtTelefoneAgente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTelefoneAgente.ReadOnly = True
        Me.txtTelefoneAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTelefoneAgente.SelTextNoFoco = False
        Me.txtTelefoneAgente.Size = New System.Drawing.Size(121, 20)
        Me.txtTelefoneAgente.SomenteMaiusculas = True
        Me.txtTelefoneAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtTelefoneAgente.TabIndex = 14
        Me.txtTelefoneAgente.TabStop = False
        Me.txtTelefoneAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefoneAgente.TextMask = ""
        Me.txtTelefoneAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtTelefoneAgente.ToolTipText = ""
        '
        'txtDDDAgente
        '
        Me.txtDDDAgente.AcceptsReturn = False
        Me.txtDDDAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDDDAgente.CaracteresAceitos = ""
        Me.txtDDDAgente.CaracteresNaoAceitos = ""
        Me.txtDDDAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDDDAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDDDAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDDDAgente.LabelText = "Telefone:"
        Me.txtDDDAgente.LeftControl = 70
        Me.txtDDDAgente.Location = New System.Drawing.Point(345, 55)
        Me.txtDDDAgente.Mask = ""
        Me.txtDDDAgente.MaxLength = 0
        Me.txtDDDAgente.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtDDDAgente.Multiline = False
        Me.txtDDDAgente.Name = "txtDDDAgente"
        Me.txtDDDAgente.NoBorderReadOnly = False
        Me.txtDDDAgente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDDDAgente.ReadOnly = True
        Me.txtDDDAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDDDAgente.SelTextNoFoco = False
        Me.txtDDDAgente.Size = New System.Drawing.Size(118, 20)
        Me.txtDDDAgente.SomenteMaiusculas = True
        Me.txtDDDAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtDDDAgente.TabIndex = 13
        Me.txtDDDAgente.TabStop = False
        Me.txtDDDAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDDDAgente.TextMask = ""
        Me.txtDDDAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtDDDAgente.ToolTipText = ""
        '
        'txtNomeAgente
        '
        Me.txtNomeAgente.AcceptsReturn = False
        Me.txtNomeAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeAgente.CaracteresAceitos = ""
        Me.txtNomeAgente.CaracteresNaoAceitos = ""
        Me.txtNomeAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeAgente.LabelText = "Nome:"
        Me.txtNomeAgente.LeftControl = 76
        Me.txtNomeAgente.Location = New System.Drawing.Point(11, 28)
        Me.txtNomeAgente.Mask = ""
        Me.txtNomeAgente.MaxLength = 0
        Me.txtNomeAgente.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNomeAgente.Multiline = False
        Me.txtNomeAgente.Name = "txtNomeAgente"
        Me.txtNomeAgente.NoBorderReadOnly = False
        Me.txtNomeAgente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeAgente.ReadOnly = True
        Me.txtNomeAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeAgente.SelTextNoFoco = False
        Me.txtNomeAgente.Size = New System.Drawing.Size(452, 20)
        Me.txtNomeAgente.SomenteMaiusculas = True
        Me.txtNomeAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.txtNomeAgente.TabIndex = 11
        Me.txtNomeAgente.TabStop = False
        Me.txtNomeAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeAgente.TextMask = ""
        Me.txtNomeAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.txtNomeAgente.ToolTipText = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Endereço:"
        '
        'prEnderecoAgente
        '
        Me.prEnderecoAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEnderecoAgente.EstiloEdicao = PRInfraStr.Controls.Enderecos.prEndereco.EstilosDeEdicaoDeEndereco.EndCorreios
        Me.prEnderecoAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prEnderecoAgente.LabelText = "Endereço:"
        Me.prEnderecoAgente.LeftControl = 0.0!
        Me.prEnderecoAgente.Location = New System.Drawing.Point(87, 80)
        Me.prEnderecoAgente.LogradouroObrigatorio = True
        Me.prEnderecoAgente.MostraCEPePesquisaCEP = True
        Me.prEnderecoAgente.MostrarEnderecosIncompletos = True
        Me.prEnderecoAgente.MostrarSomenteComBairro = False
        Me.prEnderecoAgente.Name = "prEnderecoAgente"
        Me.prEnderecoAgente.ObrigarCodigoLogradouro = True
        Me.prEnderecoAgente.OptEstadualDefault = False
        Me.prEnderecoAgente.ReadOnly = True
        Me.prEnderecoAgente.ReadOnlyMunicipio = False
        Me.prEnderecoAgente.Size = New System.Drawing.Size(544, 48)
        Me.prEnderecoAgente.TabIndex = 9
        Me.prEnderecoAgente.TipoCapturaEndereco = PRInfraStr.Controls.Enderecos.prEndereco.TiposDeCapturaDeEndereco.EndGeograficaNome
        Me.prEnderecoAgente.ToolTipText = ""
        '
        'gbAtualizacao
        '
        Me.gbAtualizacao.Controls.Add(Me.lblObsHis)
        Me.gbAtualizacao.Controls.Add(Me.lblOperacao)
        Me.gbAtualizacao.Controls.Add(Me.lblDataHora)
        Me.gbAtualizacao.Controls.Add(Me.lblCliente)
        Me.gbAtualizacao.Controls.Add(Me.Label11)
        Me.gbAtualizacao.Controls.Add(Me.Label10)
        Me.gbAtualizacao.Controls.Add(Me.Label9)
        Me.gbAtualizacao.Controls.Add(Me.Label8)
        Me.gbAtualizacao.Location = New System.Drawing.Point(10, 399)
        Me.gbAtualizacao.Name = "gbAtualizacao"
        Me.gbAtualizacao.Size = New System.Drawing.Size(695, 76)
        Me.gbAtualizacao.TabIndex = 1
        Me.gbAtualizacao.TabStop = False
        Me.gbAtualizacao.Text = "Atualização"
        '
        'lblObsHis
        '
        Me.lblObsHis.AutoSize = True
        Me.lblObsHis.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblObsHis.Location = New System.Drawing.Point(90, 47)
        Me.lblObsHis.Name = "lblObsHis"
        Me.lblObsHis.Size = New System.Drawing.Size(518, 13)
        Me.lblObsHis.TabIndex = 7
        Me.lblObsHis.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        '
        'lblOperacao
        '
        Me.lblOperacao.AutoSize = True
        Me.lblOperacao.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblOperacao.Location = New System.Drawing.Point(504, 25)
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(84, 13)
        Me.lblOperacao.TabIndex = 6
        Me.lblOperacao.Text = "XXXXXXXXXXX"
        '
        'lblDataHora
        '
        Me.lblDataHora.AutoSize = True
        Me.lblDataHora.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblDataHora.Location = New System.Drawing.Point(301, 25)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(116, 13)
        Me.lblDataHora.TabIndex = 5
        Me.lblDataHora.Text = "99/99/9999 - 99:99:99"
        '
        'lblCliente
        '
        Me.lblCliente.AutoSize = True
        Me.lblCliente.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCliente.Location = New System.Drawing.Point(64, 25)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(142, 13)
        Me.lblCliente.TabIndex = 4
        Me.lblCliente.Text = "XXXXXXXX - XXXXXXXXXX"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(441, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Operação:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(236, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Data Hora:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Observação:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Cliente:"
        '
        'PrDataHora1
        '
        Me.PrDataHora1.AutoTab = False
        Me.PrDataHora1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrDataHora1.DataMaxima = ""
        Me.PrDataHora1.DataMinima = ""
        Me.PrDataHora1.ExibeCalendario = False
        Me.PrDataHora1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrDataHora1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.PrDataHora1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrDataHora1.LabelText = "Última parcela:"
        Me.PrDataHora1.LeftControl = 85
        Me.PrDataHora1.Location = New System.Drawing.Point(463, 19)
        Me.PrDataHora1.MinimumSize = New System.Drawing.Size(6, 20)
        Me.PrDataHora1.Name = "PrDataHora1"
        Me.PrDataHora1.NoBorderReadOnly = False
        Me.PrDataHora1.Obrigatorio = False
        Me.PrDataHora1.ReadOnly = False
        Me.PrDataHora1.SelTextNoFoco = False
        Me.PrDataHora1.Size = New System.Drawing.Size(154, 20)
        Me.PrDataHora1.TabIndex = 6
        Me.PrDataHora1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrDataHora1.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.PrDataHora1.ToolTipText = ""
        '
        'PrDataHora2
        '
        Me.PrDataHora2.AutoTab = False
        Me.PrDataHora2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrDataHora2.DataMaxima = ""
        Me.PrDataHora2.DataMinima = ""
        Me.PrDataHora2.ExibeCalendario = False
        Me.PrDataHora2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrDataHora2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.PrDataHora2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrDataHora2.LabelText = "1ª parcela:"
        Me.PrDataHora2.LeftControl = 65
        Me.PrDataHora2.Location = New System.Drawing.Point(301, 19)
        Me.PrDataHora2.MinimumSize = New System.Drawing.Size(6, 20)
        Me.PrDataHora2.Name = "PrDataHora2"
        Me.PrDataHora2.NoBorderReadOnly = False
        Me.PrDataHora2.Obrigatorio = False
        Me.PrDataHora2.ReadOnly = False
        Me.PrDataHora2.SelTextNoFoco = False
        Me.PrDataHora2.Size = New System.Drawing.Size(139, 20)
        Me.PrDataHora2.TabIndex = 5
        Me.PrDataHora2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrDataHora2.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.PrDataHora2.ToolTipText = ""
        '
        'PrValor1
        '
        Me.PrValor1.AutoTab = True
        Me.PrValor1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrValor1.Decimais = CType(2, Byte)
        Me.PrValor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrValor1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.PrValor1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrValor1.LabelText = "Valor:"
        Me.PrValor1.LeftControl = 40
        Me.PrValor1.LimpaQuandoZero = True
        Me.PrValor1.Location = New System.Drawing.Point(154, 19)
        Me.PrValor1.MinimumSize = New System.Drawing.Size(6, 20)
        Me.PrValor1.Name = "PrValor1"
        Me.PrValor1.NoBorderReadOnly = False
        Me.PrValor1.ReadOnly = False
        Me.PrValor1.SelTextNoFoco = False
        Me.PrValor1.Size = New System.Drawing.Size(126, 20)
        Me.PrValor1.TabIndex = 4
        Me.PrValor1.Tamanho = CType(12, Byte)
        Me.PrValor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrValor1.TextMask = "0,00"
        Me.PrValor1.ToolTipText = ""
        '
        'PrMask1
        '
        Me.PrMask1.AcceptsReturn = False
        Me.PrMask1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrMask1.CaracteresAceitos = ""
        Me.PrMask1.CaracteresNaoAceitos = ""
        Me.PrMask1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrMask1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.PrMask1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrMask1.LabelText = "Quantidade:"
        Me.PrMask1.LeftControl = 70
        Me.PrMask1.Location = New System.Drawing.Point(17, 19)
        Me.PrMask1.Mask = ""
        Me.PrMask1.MaxLength = 0
        Me.PrMask1.MinimumSize = New System.Drawing.Size(6, 20)
        Me.PrMask1.Multiline = False
        Me.PrMask1.Name = "PrMask1"
        Me.PrMask1.NoBorderReadOnly = False
        Me.PrMask1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PrMask1.ReadOnly = False
        Me.PrMask1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PrMask1.SelTextNoFoco = False
        Me.PrMask1.Size = New System.Drawing.Size(120, 20)
        Me.PrMask1.SomenteMaiusculas = True
        Me.PrMask1.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.PrMask1.TabIndex = 2
        Me.PrMask1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PrMask1.TextMask = ""
        Me.PrMask1.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.PrMask1.ToolTipText = ""
        '
        'pnBotoes
        '
        Me.pnBotoes.Controls.Add(Me.btnFechar)
        Me.pnBotoes.Controls.Add(Me.btnAjuda)
        Me.pnBotoes.Location = New System.Drawing.Point(14, 478)
        Me.pnBotoes.Name = "pnBotoes"
        Me.pnBotoes.Size = New System.Drawing.Size(692, 35)
        Me.pnBotoes.TabIndex = 2
        '
        'btnFechar
        '
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnFechar.Image = Nothing
        Me.btnFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.Location = New System.Drawing.Point(522, 0)
        Me.btnFechar.LockFormOnClick = False
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(82, 27)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.ToolTipText = ""
        '
        'btnAjuda
        '
        Me.btnAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAjuda.Image = Nothing
        Me.btnAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.Location = New System.Drawing.Point(610, 0)
        Me.btnAjuda.LockFormOnClick = False
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(82, 27)
        Me.btnAjuda.TabIndex = 0
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.ToolTipText = ""
        '
        'prDocumentoAgente
        '
        Me.prDocumentoAgente.AcceptsReturn = False
        Me.prDocumentoAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoAgente.CaracteresAceitos = ""
        Me.prDocumentoAgente.CaracteresNaoAceitos = ""
        Me.prDocumentoAgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDocumentoAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDocumentoAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDocumentoAgente.LabelText = "Documento:"
        Me.prDocumentoAgente.LeftControl = 76
        Me.prDocumentoAgente.Location = New System.Drawing.Point(11, 54)
        Me.prDocumentoAgente.Mask = ""
        Me.prDocumentoAgente.MaxLength = 0
        Me.prDocumentoAgente.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDocumentoAgente.Multiline = False
        Me.prDocumentoAgente.Name = "prDocumentoAgente"
        Me.prDocumentoAgente.NoBorderReadOnly = False
        Me.prDocumentoAgente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prDocumentoAgente.ReadOnly = True
        Me.prDocumentoAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoAgente.SelTextNoFoco = False
        Me.prDocumentoAgente.Size = New System.Drawing.Size(265, 20)
        Me.prDocumentoAgente.SomenteMaiusculas = True
        Me.prDocumentoAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.prDocumentoAgente.TabIndex = 15
        Me.prDocumentoAgente.TabStop = False
        Me.prDocumentoAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDocumentoAgente.TextMask = ""
        Me.prDocumentoAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.prDocumentoAgente.ToolTipText = ""
        '
        'prDocumentoDevedor
        '
        Me.prDocumentoDevedor.AcceptsReturn = False
        Me.prDocumentoDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDocumentoDevedor.CaracteresAceitos = ""
        Me.prDocumentoDevedor.CaracteresNaoAceitos = ""
        Me.prDocumentoDevedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prDocumentoDevedor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDocumentoDevedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDocumentoDevedor.LabelText = "Documento:"
        Me.prDocumentoDevedor.LeftControl = 76
        Me.prDocumentoDevedor.Location = New System.Drawing.Point(11, 53)
        Me.prDocumentoDevedor.Mask = ""
        Me.prDocumentoDevedor.MaxLength = 0
        Me.prDocumentoDevedor.MinimumSize = New System.Drawing.Size(6, 20)
        Me.prDocumentoDevedor.Multiline = False
        Me.prDocumentoDevedor.Name = "prDocumentoDevedor"
        Me.prDocumentoDevedor.NoBorderReadOnly = False
        Me.prDocumentoDevedor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prDocumentoDevedor.ReadOnly = True
        Me.prDocumentoDevedor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDocumentoDevedor.SelTextNoFoco = False
        Me.prDocumentoDevedor.Size = New System.Drawing.Size(265, 20)
        Me.prDocumentoDevedor.SomenteMaiusculas = True
        Me.prDocumentoDevedor.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Tabela1
        Me.prDocumentoDevedor.TabIndex = 18
        Me.prDocumentoDevedor.TabStop = False
        Me.prDocumentoDevedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDocumentoDevedor.TextMask = ""
        Me.prDocumentoDevedor.Tipo = PRInfraStr.Controls.TipoDigitacao.AlphaNumerico
        Me.prDocumentoDevedor.ToolTipText = ""
        '
        'frmContratoManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 515)
        Me.Controls.Add(Me.pnBotoes)
        Me.Controls.Add(Me.gbAtualizacao)
        Me.Controls.Add(Me.tabContratoManutencao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmContratoManutencao"
        Me.Text = "Detalhes do Contrato"
        Me.tabContratoManutencao.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.gbContrato.ResumeLayout(False)
        Me.gbContrato.PerformLayout()
        Me.gbPlaca.ResumeLayout(False)
        Me.tabCredito.ResumeLayout(False)
        Me.gbConsorcio.ResumeLayout(False)
        Me.gbLiberacaoCredito.ResumeLayout(False)
        Me.gbParcelas.ResumeLayout(False)
        Me.tabAgenteDevedor.ResumeLayout(False)
        Me.gbDevedor.ResumeLayout(False)
        Me.gbDevedor.PerformLayout()
        Me.gbAgente.ResumeLayout(False)
        Me.gbAgente.PerformLayout()
        Me.gbAtualizacao.ResumeLayout(False)
        Me.gbAtualizacao.PerformLayout()
        Me.pnBotoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
