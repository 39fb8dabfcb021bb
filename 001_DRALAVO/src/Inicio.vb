''' <summary>Start of the program: the pt-BR culture the screens assume, then the main window.</summary>
Public Module Inicio

    <STAThread()>
    Public Sub Main()
        Dim cultura As New Globalization.CultureInfo("pt-BR")
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        Threading.Thread.CurrentThread.CurrentUICulture = cultura
        Application.EnableVisualStyles()
        Application.Run(New frmPrincipal())
    End Sub

End Module
