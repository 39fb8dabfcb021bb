<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMidiaLista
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMidiaLista))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.menuContexto = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuExcluir = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbrirMidia = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrOkCancelarAjuda1 = New PRD1LibNET.prOkCancelarAjuda()
        Me.btnAbrirMidia = New PRD1LibNET.prButton()
        Me.btnExcluir = New PRD1LibNET.prButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnProcurar = New PRD1LibNET.prButton()
        Me.txtMidia = New PRD1LibNET.prTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbTipoMidia = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1.SuspendLayout()
        Me.menuContexto.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 273)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(547, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'menuContexto
        '
        Me.menuContexto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExcluir, Me.mnuAbrirMidia})
        Me.menuContexto.Name = "ContextMenuStrip1"
        Me.menuContexto.Size = New System.Drawing.Size(134, 48)
        '
        'mnuExcluir
        '
        Me.mnuExcluir.Name = "mnuExcluir"
        Me.mnuExcluir.Size = New System.Drawing.Size(133, 22)
        Me.mnuExcluir.Text = "Excluir"
        '
        'mnuAbrirMidia
        '
        Me.mnuAbrirMidia.Name = "mnuAbrirMidia"
        Me.mnuAbrirMidia.Size = New System.Drawing.Size(133, 22)
        Me.mnuAbrirMidia.Text = "Abrir Mídia"
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(463, 17)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "Salvar"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(83, 88)
        Me.PrOkCancelarAjuda1.TabIndex = 12
        '
        'btnAbrirMidia
        '
        Me.btnAbrirMidia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbrirMidia.Location = New System.Drawing.Point(467, 146)
        Me.btnAbrirMidia.Name = "btnAbrirMidia"
        Me.btnAbrirMidia.Size = New System.Drawing.Size(75, 53)
        Me.btnAbrirMidia.TabIndex = 15
        Me.btnAbrirMidia.Text = "Abrir Mídia"
        Me.btnAbrirMidia.UseVisualStyleBackColor = True
        '
        'btnExcluir
        '
        Me.btnExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcluir.Location = New System.Drawing.Point(467, 117)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(75, 23)
        Me.btnExcluir.TabIndex = 14
        Me.btnExcluir.Text = "Excluir"
        Me.btnExcluir.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnProcurar)
        Me.GroupBox1.Controls.Add(Me.txtMidia)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbTipoMidia)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(449, 110)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'btnProcurar
        '
        Me.btnProcurar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcurar.Location = New System.Drawing.Point(368, 62)
        Me.btnProcurar.Name = "btnProcurar"
        Me.btnProcurar.Size = New System.Drawing.Size(75, 23)
        Me.btnProcurar.TabIndex = 4
        Me.btnProcurar.Text = "Procurar..."
        Me.btnProcurar.UseVisualStyleBackColor = True
        '
        'txtMidia
        '
        Me.txtMidia.AccessibleRole = Nothing
        Me.txtMidia.AceitaAcentos = True
        Me.txtMidia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMidia.AutoScrollMargin = Nothing
        Me.txtMidia.AutoScrollMinSize = Nothing
        Me.txtMidia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMidia.BackColor = System.Drawing.Color.Transparent
        Me.txtMidia.BackgroundImage = Nothing
        Me.txtMidia.BackgroundImageLayout = Nothing
        Me.txtMidia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMidia.BorderStyle = Nothing
        Me.txtMidia.CausesValidation = Nothing
        Me.txtMidia.ComMascara = False
        Me.txtMidia.LabelText = Nothing
        Me.txtMidia.LeftControl = 0
        Me.txtMidia.Location = New System.Drawing.Point(62, 64)
        Me.txtMidia.Mask = ""
        Me.txtMidia.MaxLenght = 0
        Me.txtMidia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMidia.Multiline = True
        Me.txtMidia.Name = "txtMidia"
        Me.txtMidia.NoBorderReadOnly = False
        Me.txtMidia.ReadOnly = False
        Me.txtMidia.ReadOnly_ = False
        Me.txtMidia.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMidia.SelectedText = ""
        Me.txtMidia.SelectionLength = 0
        Me.txtMidia.SelectionStart = 0
        Me.txtMidia.Size = New System.Drawing.Size(300, 40)
        Me.txtMidia.SomenteMaiusculas = False
        Me.txtMidia.TabelaAceitos = ""
        Me.txtMidia.TabelaNaoAceitos = ""
        Me.txtMidia.TabIndex = 3
        Me.txtMidia.Tipo = PRD1LibNET.prTextBase.enTipo.texto
        Me.txtMidia.UsarAceitosNaoAceitos = False
        Me.txtMidia.UseWaitCursor = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mídia: "
        '
        'cmbTipoMidia
        '
        Me.cmbTipoMidia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoMidia.FormattingEnabled = True
        Me.cmbTipoMidia.Location = New System.Drawing.Point(62, 37)
        Me.cmbTipoMidia.Name = "cmbTipoMidia"
        Me.cmbTipoMidia.Size = New System.Drawing.Size(136, 21)
        Me.cmbTipoMidia.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo: "
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMidiaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 295)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.btnAbrirMidia)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(563, 331)
        Me.Name = "frmMidiaLista"
        Me.Text = "Mídia"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.menuContexto.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Public WithEvents PrOkCancelarAjuda1 As PRD1LibNET.prOkCancelarAjuda
    Public WithEvents btnAbrirMidia As PRD1LibNET.prButton
    Public WithEvents btnExcluir As PRD1LibNET.prButton
    Public WithEvents txtMidia As PRD1LibNET.prTextBox
    Public WithEvents cmbTipoMidia As System.Windows.Forms.ComboBox
    Public WithEvents btnProcurar As PRD1LibNET.prButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents menuContexto As System.Windows.Forms.ContextMenuStrip
    Public WithEvents mnuExcluir As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbrirMidia As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
