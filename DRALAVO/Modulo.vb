''' <summary>Helpers shared by the program's screens.</summary>
Public Module Modulo

    ''' <summary>The temporary folder, ending in a separator: callers append the file name.</summary>
    Public Function PastaTemp() As String
        Dim pasta As String = IO.Path.GetTempPath()
        If Not pasta.EndsWith(IO.Path.DirectorySeparatorChar) Then pasta &= IO.Path.DirectorySeparatorChar
        Return pasta
    End Function

End Module
