<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prTipoCredenciado
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.cmbTipoCredenciado = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmbTipoCredenciado
        '
        Me.cmbTipoCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoCredenciado.FormattingEnabled = True
        Me.cmbTipoCredenciado.Items.AddRange(New Object() {"RS"})
        Me.cmbTipoCredenciado.Location = New System.Drawing.Point(103, 0)
        Me.cmbTipoCredenciado.Name = "cmbTipoCredenciado"
        Me.cmbTipoCredenciado.Size = New System.Drawing.Size(263, 21)
        Me.cmbTipoCredenciado.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Tipo Credenciado: "
        '
        'prTipoCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.cmbTipoCredenciado)
        Me.Controls.Add(Me.Label4)
        Me.Name = "prTipoCredenciado"
        Me.Size = New System.Drawing.Size(367, 22)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmbTipoCredenciado As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
End Class
