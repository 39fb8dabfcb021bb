<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmissaoCertidao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmissaoCertidao))
        Me.gbEmissaoCertidao = New System.Windows.Forms.GroupBox
        Me.prObsCertidao = New PRInfraStr.Controls.Gerais.prTextObs
        Me.txtNomeDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.prCnpjAgente = New PRInfraStr.Controls.Gerais.prCPFCNPJ
        Me.txtChassi = New PRInfraStr.Controls.Veiculos.VeiChassi
        Me.txtPlaca = New PRInfraStr.Controls.Veiculos.VeiPlaca
        Me.prDataInclusao = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtTipoRestricao = New PRInfraStr.Controls.Gerais.prMask
        Me.prDataContrato = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtNroContrato = New PRInfraStr.Controls.Gerais.prMask
        Me.btnFechar = New PRInfraStr.Controls.Gerais.prButton
        Me.btnImprimir = New PRInfraStr.Controls.Gerais.prButton
        Me.gbEmissaoCertidao.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbEmissaoCertidao
        '
        Me.gbEmissaoCertidao.Controls.Add(Me.prObsCertidao)
        Me.gbEmissaoCertidao.Controls.Add(Me.txtNomeDevedor)
        Me.gbEmissaoCertidao.Controls.Add(Me.prCnpjAgente)
        Me.gbEmissaoCertidao.Controls.Add(Me.txtChassi)
        Me.gbEmissaoCertidao.Controls.Add(Me.txtPlaca)
        Me.gbEmissaoCertidao.Controls.Add(Me.prDataInclusao)
        Me.gbEmissaoCertidao.Controls.Add(Me.txtTipoRestricao)
        Me.gbEmissaoCertidao.Controls.Add(Me.prDataContrato)
        Me.gbEmissaoCertidao.Controls.Add(Me.txtNroContrato)
        Me.gbEmissaoCertidao.Location = New System.Drawing.Point(12, 12)
        Me.gbEmissaoCertidao.Name = "gbEmissaoCertidao"
        Me.gbEmissaoCertidao.Size = New System.Drawing.Size(511, 384)
        Me.gbEmissaoCertidao.TabIndex = 0
        Me.gbEmissaoCertidao.TabStop = False
        Me.gbEmissaoCertidao.Text = "Informações do contrato"
        '
        'prObsCertidao
        '
        Me.prObsCertidao.AcceptsReturn = False
        Me.prObsCertidao.ContadorVisivel = True
        Me.prObsCertidao.Insert = False
        Me.prObsCertidao.LabelText = "Observação:"
        Me.prObsCertidao.LeftControl = CType(120, Short)
        Me.prObsCertidao.Location = New System.Drawing.Point(6, 239)
        Me.prObsCertidao.MaxLength = 100
        Me.prObsCertidao.Name = "prObsCertidao"
        Me.prObsCertidao.ReadOnly = False
        Me.prObsCertidao.SemLabel = False
        Me.prObsCertidao.Size = New System.Drawing.Size(497, 137)
        Me.prObsCertidao.TabIndex = 8
        Me.prObsCertidao.ToolTipText = ""
        '
        'txtNomeDevedor
        '
        Me.txtNomeDevedor.AcceptsReturn = False
        Me.txtNomeDevedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeDevedor.CaracteresAceitos = ""
        Me.txtNomeDevedor.CaracteresNaoAceitos = ""
        Me.txtNomeDevedor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeDevedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeDevedor.LabelText = "Nome devedor"
        Me.txtNomeDevedor.LeftControl = CType(120, Short)
        Me.txtNomeDevedor.Location = New System.Drawing.Point(7, 213)
        Me.txtNomeDevedor.Mask = ""
        Me.txtNomeDevedor.MaxLength = 0
        Me.txtNomeDevedor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeDevedor.Multiline = False
        Me.txtNomeDevedor.Name = "txtNomeDevedor"
        Me.txtNomeDevedor.NoBorderReadOnly = False
        Me.txtNomeDevedor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeDevedor.ReadOnly = True
        Me.txtNomeDevedor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeDevedor.SelTextNoFoco = False
        Me.txtNomeDevedor.Size = New System.Drawing.Size(471, 20)
        Me.txtNomeDevedor.SomenteMaiusculas = True
        Me.txtNomeDevedor.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtNomeDevedor.TabIndex = 7
        Me.txtNomeDevedor.TabStop = False
        Me.txtNomeDevedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeDevedor.TextMask = ""
        Me.txtNomeDevedor.Tipo = PRInfraStr.Controls.TipoDigitacao.Nome
        Me.txtNomeDevedor.ToolTipText = ""
        '
        'prCnpjAgente
        '
        Me.prCnpjAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCnpjAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prCnpjAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCnpjAgente.LabelText = "CNPJ Agente:"
        Me.prCnpjAgente.LeftControl = CType(120, Short)
        Me.prCnpjAgente.Location = New System.Drawing.Point(7, 186)
        Me.prCnpjAgente.Margin = New System.Windows.Forms.Padding(0)
        Me.prCnpjAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCnpjAgente.Name = "prCnpjAgente"
        Me.prCnpjAgente.NoBorderReadOnly = False
        Me.prCnpjAgente.ReadOnly = True
        Me.prCnpjAgente.SelTextNoFoco = False
        Me.prCnpjAgente.Size = New System.Drawing.Size(273, 20)
        Me.prCnpjAgente.TabIndex = 6
        Me.prCnpjAgente.TabStop = False
        Me.prCnpjAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCnpjAgente.TextMask = "   .   .   -"
        Me.prCnpjAgente.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.prCnpjAgente.ToolTipText = ""
        '
        'txtChassi
        '
        Me.txtChassi.AceitaAsterisco = False
        Me.txtChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi.LabelText = "Chassi:"
        Me.txtChassi.LeftControl = CType(120, Short)
        Me.txtChassi.Location = New System.Drawing.Point(6, 159)
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.ReadOnly = True
        Me.txtChassi.Size = New System.Drawing.Size(299, 21)
        Me.txtChassi.TabIndex = 5
        Me.txtChassi.TabStop = False
        Me.txtChassi.Tipo = PRInfraStr.Controls.TipoDigitacao.Placa
        Me.txtChassi.ToolTipText = ""
        '
        'txtPlaca
        '
        Me.txtPlaca.Estrangeira = False
        Me.txtPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = CType(120, Short)
        Me.txtPlaca.Location = New System.Drawing.Point(6, 132)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.Size = New System.Drawing.Size(238, 21)
        Me.txtPlaca.TabIndex = 4
        Me.txtPlaca.TabStop = False
        Me.txtPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.Placa
        Me.txtPlaca.ToolTipText = ""
        '
        'prDataInclusao
        '
        Me.prDataInclusao.AutoTab = False
        Me.prDataInclusao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataInclusao.DataMaxima = ""
        Me.prDataInclusao.DataMinima = ""
        Me.prDataInclusao.ExibeCalendario = False
        Me.prDataInclusao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDataInclusao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataInclusao.LabelText = "Data de inclusão:"
        Me.prDataInclusao.LeftControl = CType(120, Short)
        Me.prDataInclusao.Location = New System.Drawing.Point(6, 106)
        Me.prDataInclusao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataInclusao.Name = "prDataInclusao"
        Me.prDataInclusao.NoBorderReadOnly = False
        Me.prDataInclusao.Obrigatorio = False
        Me.prDataInclusao.ReadOnly = True
        Me.prDataInclusao.SelTextNoFoco = False
        Me.prDataInclusao.Size = New System.Drawing.Size(209, 20)
        Me.prDataInclusao.TabIndex = 3
        Me.prDataInclusao.TabStop = False
        Me.prDataInclusao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataInclusao.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Comum
        Me.prDataInclusao.ToolTipText = ""
        '
        'txtTipoRestricao
        '
        Me.txtTipoRestricao.AcceptsReturn = False
        Me.txtTipoRestricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoRestricao.CaracteresAceitos = ""
        Me.txtTipoRestricao.CaracteresNaoAceitos = ""
        Me.txtTipoRestricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoRestricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoRestricao.LabelText = "Tipo de restrição:"
        Me.txtTipoRestricao.LeftControl = CType(120, Short)
        Me.txtTipoRestricao.Location = New System.Drawing.Point(6, 80)
        Me.txtTipoRestricao.Mask = ""
        Me.txtTipoRestricao.MaxLength = 0
        Me.txtTipoRestricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoRestricao.Multiline = False
        Me.txtTipoRestricao.Name = "txtTipoRestricao"
        Me.txtTipoRestricao.NoBorderReadOnly = False
        Me.txtTipoRestricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoRestricao.ReadOnly = True
        Me.txtTipoRestricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoRestricao.SelTextNoFoco = False
        Me.txtTipoRestricao.Size = New System.Drawing.Size(331, 20)
        Me.txtTipoRestricao.SomenteMaiusculas = True
        Me.txtTipoRestricao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtTipoRestricao.TabIndex = 2
        Me.txtTipoRestricao.TabStop = False
        Me.txtTipoRestricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoRestricao.TextMask = ""
        Me.txtTipoRestricao.Tipo = PRInfraStr.Controls.TipoDigitacao.Nome
        Me.txtTipoRestricao.ToolTipText = ""
        '
        'prDataContrato
        '
        Me.prDataContrato.AutoTab = False
        Me.prDataContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataContrato.DataMaxima = ""
        Me.prDataContrato.DataMinima = ""
        Me.prDataContrato.ExibeCalendario = False
        Me.prDataContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDataContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataContrato.LabelText = "Data do contrato:"
        Me.prDataContrato.LeftControl = CType(120, Short)
        Me.prDataContrato.Location = New System.Drawing.Point(6, 54)
        Me.prDataContrato.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataContrato.Name = "prDataContrato"
        Me.prDataContrato.NoBorderReadOnly = False
        Me.prDataContrato.Obrigatorio = False
        Me.prDataContrato.ReadOnly = True
        Me.prDataContrato.SelTextNoFoco = False
        Me.prDataContrato.Size = New System.Drawing.Size(209, 20)
        Me.prDataContrato.TabIndex = 1
        Me.prDataContrato.TabStop = False
        Me.prDataContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDataContrato.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Comum
        Me.prDataContrato.ToolTipText = ""
        '
        'txtNroContrato
        '
        Me.txtNroContrato.AcceptsReturn = False
        Me.txtNroContrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroContrato.CaracteresAceitos = ""
        Me.txtNroContrato.CaracteresNaoAceitos = ""
        Me.txtNroContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroContrato.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.LabelText = "Número do contrato:"
        Me.txtNroContrato.LeftControl = CType(120, Short)
        Me.txtNroContrato.Location = New System.Drawing.Point(6, 28)
        Me.txtNroContrato.Mask = ""
        Me.txtNroContrato.MaxLength = 0
        Me.txtNroContrato.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroContrato.Multiline = False
        Me.txtNroContrato.Name = "txtNroContrato"
        Me.txtNroContrato.NoBorderReadOnly = False
        Me.txtNroContrato.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroContrato.ReadOnly = True
        Me.txtNroContrato.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroContrato.SelTextNoFoco = False
        Me.txtNroContrato.Size = New System.Drawing.Size(299, 20)
        Me.txtNroContrato.SomenteMaiusculas = True
        Me.txtNroContrato.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtNroContrato.TabIndex = 0
        Me.txtNroContrato.TabStop = False
        Me.txtNroContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroContrato.TextMask = ""
        Me.txtNroContrato.Tipo = PRInfraStr.Controls.TipoDigitacao.Nome
        Me.txtNroContrato.ToolTipText = ""
        '
        'btnFechar
        '
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnFechar.Image = Nothing
        Me.btnFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.Location = New System.Drawing.Point(163, 402)
        Me.btnFechar.LockFormOnClick = False
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(82, 27)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.ToolTipText = ""
        '
        'btnImprimir
        '
        Me.btnImprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnImprimir.Image = Nothing
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.Location = New System.Drawing.Point(278, 402)
        Me.btnImprimir.LockFormOnClick = False
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(82, 27)
        Me.btnImprimir.TabIndex = 2
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.ToolTipText = ""
        '
        'frmEmissaoCertidao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 434)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.gbEmissaoCertidao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEmissaoCertidao"
        Me.Text = "Emissão da certidão de contrato"
        Me.gbEmissaoCertidao.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbEmissaoCertidao As System.Windows.Forms.GroupBox
    Friend WithEvents prDataContrato As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtNroContrato As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prCnpjAgente As PRInfraStr.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtChassi As PRInfraStr.Controls.Veiculos.VeiChassi
    Friend WithEvents txtPlaca As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents prDataInclusao As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtTipoRestricao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNomeDevedor As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prObsCertidao As PRInfraStr.Controls.Gerais.prTextObs
    Friend WithEvents btnFechar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btnImprimir As PRInfraStr.Controls.Gerais.prButton
End Class
