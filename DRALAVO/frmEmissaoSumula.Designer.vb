<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmissaoSumula
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmissaoSumula))
        Me.gbEmissaoSumula = New System.Windows.Forms.GroupBox
        Me.txtNroContrato = New PRInfraStr.Controls.Gerais.prMask
        Me.prDataContrato = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtTipoRestricao = New PRInfraStr.Controls.Gerais.prMask
        Me.prDataInclusao = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtPlaca = New PRInfraStr.Controls.Veiculos.VeiPlaca
        Me.txtChassi = New PRInfraStr.Controls.Veiculos.VeiChassi
        Me.prCnpjAgente = New PRInfraStr.Controls.Gerais.prCPFCNPJ
        Me.txtNomeDevedor = New PRInfraStr.Controls.Gerais.prMask
        Me.prObsSumula = New PRInfraStr.Controls.Gerais.prTextObs
        Me.btnFechar = New PRInfraStr.Controls.Gerais.prButton
        Me.btnImprimir = New PRInfraStr.Controls.Gerais.prButton
        Me.gbEmissaoSumula.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbEmissaoSumula
        '
        Me.gbEmissaoSumula.Controls.Add(Me.prObsSumula)
        Me.gbEmissaoSumula.Controls.Add(Me.txtNomeDevedor)
        Me.gbEmissaoSumula.Controls.Add(Me.prCnpjAgente)
        Me.gbEmissaoSumula.Controls.Add(Me.txtChassi)
        Me.gbEmissaoSumula.Controls.Add(Me.txtPlaca)
        Me.gbEmissaoSumula.Controls.Add(Me.prDataInclusao)
        Me.gbEmissaoSumula.Controls.Add(Me.txtTipoRestricao)
        Me.gbEmissaoSumula.Controls.Add(Me.prDataContrato)
        Me.gbEmissaoSumula.Controls.Add(Me.txtNroContrato)
        Me.gbEmissaoSumula.Location = New System.Drawing.Point(12, 12)
        Me.gbEmissaoSumula.Name = "gbEmissaoSumula"
        Me.gbEmissaoSumula.Size = New System.Drawing.Size(511, 384)
        Me.gbEmissaoSumula.TabIndex = 0
        Me.gbEmissaoSumula.TabStop = False
        Me.gbEmissaoSumula.Text = "Informações do contrato"
        '
        'read-only fields
        '
        Me.txtNroContrato.LabelText = "Número do contrato:"
        Me.txtNroContrato.LeftControl = CType(120, Short)
        Me.txtNroContrato.Location = New System.Drawing.Point(6, 28)
        Me.txtNroContrato.Name = "txtNroContrato"
        Me.txtNroContrato.ReadOnly = True
        Me.txtNroContrato.Size = New System.Drawing.Size(299, 20)
        Me.txtNroContrato.TabIndex = 0
        Me.prDataContrato.LabelText = "Data do contrato:"
        Me.prDataContrato.LeftControl = CType(120, Short)
        Me.prDataContrato.Location = New System.Drawing.Point(6, 54)
        Me.prDataContrato.Name = "prDataContrato"
        Me.prDataContrato.ReadOnly = True
        Me.prDataContrato.Size = New System.Drawing.Size(209, 20)
        Me.prDataContrato.TabIndex = 1
        Me.prDataContrato.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtTipoRestricao.LabelText = "Tipo de restrição:"
        Me.txtTipoRestricao.LeftControl = CType(120, Short)
        Me.txtTipoRestricao.Location = New System.Drawing.Point(6, 80)
        Me.txtTipoRestricao.Name = "txtTipoRestricao"
        Me.txtTipoRestricao.ReadOnly = True
        Me.txtTipoRestricao.Size = New System.Drawing.Size(331, 20)
        Me.txtTipoRestricao.TabIndex = 2
        Me.prDataInclusao.LabelText = "Data de inclusão:"
        Me.prDataInclusao.LeftControl = CType(120, Short)
        Me.prDataInclusao.Location = New System.Drawing.Point(6, 106)
        Me.prDataInclusao.Name = "prDataInclusao"
        Me.prDataInclusao.ReadOnly = True
        Me.prDataInclusao.Size = New System.Drawing.Size(209, 20)
        Me.prDataInclusao.TabIndex = 3
        Me.prDataInclusao.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = CType(120, Short)
        Me.txtPlaca.Location = New System.Drawing.Point(6, 132)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.Size = New System.Drawing.Size(238, 21)
        Me.txtPlaca.TabIndex = 4
        Me.txtChassi.LabelText = "Chassi:"
        Me.txtChassi.LeftControl = CType(120, Short)
        Me.txtChassi.Location = New System.Drawing.Point(6, 159)
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.ReadOnly = True
        Me.txtChassi.Size = New System.Drawing.Size(299, 21)
        Me.txtChassi.TabIndex = 5
        Me.prCnpjAgente.LabelText = "CNPJ Agente:"
        Me.prCnpjAgente.LeftControl = CType(120, Short)
        Me.prCnpjAgente.Location = New System.Drawing.Point(7, 186)
        Me.prCnpjAgente.Name = "prCnpjAgente"
        Me.prCnpjAgente.ReadOnly = True
        Me.prCnpjAgente.Size = New System.Drawing.Size(273, 20)
        Me.prCnpjAgente.TabIndex = 6
        Me.prCnpjAgente.Tipo = PRInfraStr.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtNomeDevedor.LabelText = "Nome devedor"
        Me.txtNomeDevedor.LeftControl = CType(120, Short)
        Me.txtNomeDevedor.Location = New System.Drawing.Point(7, 213)
        Me.txtNomeDevedor.Name = "txtNomeDevedor"
        Me.txtNomeDevedor.ReadOnly = True
        Me.txtNomeDevedor.Size = New System.Drawing.Size(471, 20)
        Me.txtNomeDevedor.TabIndex = 7
        '
        'prObsSumula
        '
        Me.prObsSumula.ContadorVisivel = True
        Me.prObsSumula.LabelText = "Observação:"
        Me.prObsSumula.LeftControl = CType(120, Short)
        Me.prObsSumula.Location = New System.Drawing.Point(6, 239)
        Me.prObsSumula.MaxLength = 100
        Me.prObsSumula.Name = "prObsSumula"
        Me.prObsSumula.Size = New System.Drawing.Size(497, 137)
        Me.prObsSumula.TabIndex = 8
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(163, 402)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(82, 27)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "Fechar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(278, 402)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(82, 27)
        Me.btnImprimir.TabIndex = 2
        Me.btnImprimir.Text = "Imprimir"
        '
        'frmEmissaoSumula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 434)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.gbEmissaoSumula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEmissaoSumula"
        Me.Text = "Emissão da súmula de contrato"
        Me.gbEmissaoSumula.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbEmissaoSumula As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroContrato As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDataContrato As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtTipoRestricao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDataInclusao As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtPlaca As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents txtChassi As PRInfraStr.Controls.Veiculos.VeiChassi
    Friend WithEvents prCnpjAgente As PRInfraStr.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtNomeDevedor As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prObsSumula As PRInfraStr.Controls.Gerais.prTextObs
    Friend WithEvents btnFechar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btnImprimir As PRInfraStr.Controls.Gerais.prButton
End Class
