<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistoricoOnline
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvPenalidades = New System.Windows.Forms.DataGridView
        Me.descricaoMotivoPenalidade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipoPenalidade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dataHora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dataImposicao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valorMulta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dataInicioSuspensao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dataFimSuspensao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnFechar = New PRD1LibNET.prButton
        Me.btnAjuda = New PRD1LibNET.prButton
        CType(Me.dgvPenalidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Penalidades"
        '
        'dgvPenalidades
        '
        Me.dgvPenalidades.AllowUserToAddRows = False
        Me.dgvPenalidades.AllowUserToDeleteRows = False
        Me.dgvPenalidades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPenalidades.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvPenalidades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPenalidades.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.descricaoMotivoPenalidade, Me.tipoPenalidade, Me.dataHora, Me.dataImposicao, Me.valorMulta, Me.dataInicioSuspensao, Me.dataFimSuspensao})
        Me.dgvPenalidades.Location = New System.Drawing.Point(14, 29)
        Me.dgvPenalidades.Name = "dgvPenalidades"
        Me.dgvPenalidades.ReadOnly = True
        Me.dgvPenalidades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPenalidades.Size = New System.Drawing.Size(505, 148)
        Me.dgvPenalidades.TabIndex = 12
        '
        'descricaoMotivoPenalidade
        '
        Me.descricaoMotivoPenalidade.HeaderText = "Motivo Penalidade"
        Me.descricaoMotivoPenalidade.Name = "descricaoMotivoPenalidade"
        Me.descricaoMotivoPenalidade.ReadOnly = True
        Me.descricaoMotivoPenalidade.Width = 110
        '
        'tipoPenalidade
        '
        Me.tipoPenalidade.HeaderText = "Tipo Penalidade"
        Me.tipoPenalidade.Name = "tipoPenalidade"
        Me.tipoPenalidade.ReadOnly = True
        '
        'dataHora
        '
        Me.dataHora.HeaderText = "Data/Hora"
        Me.dataHora.Name = "dataHora"
        Me.dataHora.ReadOnly = True
        Me.dataHora.Width = 83
        '
        'dataImposicao
        '
        Me.dataImposicao.HeaderText = "Data Imposição"
        Me.dataImposicao.Name = "dataImposicao"
        Me.dataImposicao.ReadOnly = True
        Me.dataImposicao.Width = 97
        '
        'valorMulta
        '
        Me.valorMulta.HeaderText = "Valor Multa"
        Me.valorMulta.Name = "valorMulta"
        Me.valorMulta.ReadOnly = True
        Me.valorMulta.Width = 79
        '
        'dataInicioSuspensao
        '
        Me.dataInicioSuspensao.HeaderText = "Data Início Suspensão"
        Me.dataInicioSuspensao.Name = "dataInicioSuspensao"
        Me.dataInicioSuspensao.ReadOnly = True
        Me.dataInicioSuspensao.Width = 129
        '
        'dataFimSuspensao
        '
        Me.dataFimSuspensao.HeaderText = "Data Fim Suspensão"
        Me.dataFimSuspensao.Name = "dataFimSuspensao"
        Me.dataFimSuspensao.ReadOnly = True
        Me.dataFimSuspensao.Width = 119
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(541, 29)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 13
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.Location = New System.Drawing.Point(541, 58)
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 14
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.UseVisualStyleBackColor = True
        '
        'frmHistoricoOnline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.dgvPenalidades)
        Me.Controls.Add(Me.Label1)
        Me.MinimumSize = New System.Drawing.Size(629, 196)
        Me.Name = "frmHistoricoOnline"
        Me.Size = New System.Drawing.Size(629, 196)
        CType(Me.dgvPenalidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents descricaoMotivoPenalidade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipoPenalidade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dataHora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dataImposicao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valorMulta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dataInicioSuspensao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dataFimSuspensao As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents dgvPenalidades As System.Windows.Forms.DataGridView
    Public WithEvents btnFechar As PRD1LibNET.prButton
    Public WithEvents btnAjuda As PRD1LibNET.prButton
End Class
