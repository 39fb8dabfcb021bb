''' <summary>
''' Same shape as the destination lookups: Lista and Consulta each create a GddTipoMidiaBD and
''' return its result unchanged.
''' </summary>
Public Class GddTipoMidiaRN
    Public Function Lista() As List(Of GddTipoMidiaED)
        Dim gddTipoMidiaBD As New GddTipoMidiaBD
        Dim liGddTipoMidiaED As New List(Of GddTipoMidiaED)

        Try
            liGddTipoMidiaED = gddTipoMidiaBD.Lista
        Catch ex As Exception
            Throw ex
        End Try

        Return liGddTipoMidiaED
    End Function
    Public Function Consulta(ByVal codGddTipoMidia As Integer) As GddTipoMidiaED
        Dim gddTipoMidiaBD As New GddTipoMidiaBD
        ' Holds only the code; the result of Consulta, even Nothing, overwrites it before the
        ' return.
        Dim gddTipoMidiaED As New GddTipoMidiaED
        gddTipoMidiaED.CodGddTipoMidia = codGddTipoMidia
        Try
            gddTipoMidiaED = gddTipoMidiaBD.Consulta(gddTipoMidiaED.CodGddTipoMidia)
        Catch ex As Exception
            Throw ex
        End Try

        Return gddTipoMidiaED
    End Function
End Class
