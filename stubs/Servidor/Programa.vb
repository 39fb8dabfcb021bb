' Stand-in for the SNG and CAF servers, which can't be had here (see README).
Module Programa
    Sub Main(args As String())
    End Sub
End Module
