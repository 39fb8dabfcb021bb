''' <summary>Start of the program: what the screens assume, then the main window.</summary>
Public Module Inicio

    <STAThread()>
    Public Sub Main()
        Prepara()
        Application.EnableVisualStyles()
        Application.Run(New frmPrincipal())
    End Sub

    ''' <summary>The pt-BR culture the screens assume, and no WinForms synchronization context: the screens call the
    ''' services on their own thread and wait, and under Mono the HTTP client may continue on that context, so the call
    ''' then hangs until its timeout.</summary>
    Public Sub Prepara()
        Dim cultura As New Globalization.CultureInfo("pt-BR")
        Globalization.CultureInfo.DefaultThreadCurrentCulture = cultura
        Globalization.CultureInfo.DefaultThreadCurrentUICulture = cultura
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        Threading.Thread.CurrentThread.CurrentUICulture = cultura
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

End Module
