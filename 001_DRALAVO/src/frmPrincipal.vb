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
    End Sub

    ''' <summary>Adds one item to the menu; each handler creates the real screen.</summary>
    Private Sub AddItem(texto As String, acao As Action)
        mnuTelas.DropDownItems.Add(texto, Nothing, Sub(s, e) acao())
    End Sub

End Class
