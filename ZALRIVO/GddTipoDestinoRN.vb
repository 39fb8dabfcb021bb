''' <summary>
''' Lists GddTipoDestinoED records and looks one up by code, with each method creating its own
''' GddTipoDestinoBD and rethrowing any failure.
''' </summary>
Public Class GddTipoDestinoRN
    Public Function Lista() As List(Of GddTipoDestinoED)
        Dim gddTipoDestinoBD As New GddTipoDestinoBD
        Dim liGddTipoDestinoED As New List(Of GddTipoDestinoED)

        Try
            liGddTipoDestinoED = gddTipoDestinoBD.Lista
        Catch ex As Exception
            Throw ex
        End Try

        Return liGddTipoDestinoED
    End Function
    Public Function Consulta(ByVal codGddTipoDestino As Integer) As GddTipoDestinoED
        Dim gddTipoDestinoBD As New GddTipoDestinoBD
        ' This instance only carries the code into the BD call; the BD result, Nothing included,
        ' replaces it, so the caller never receives it.
        Dim gddTipoDestinoED As New GddTipoDestinoED
        gddTipoDestinoED.CodGddTipoDestino = codGddTipoDestino
        Try
            gddTipoDestinoED = gddTipoDestinoBD.Consulta(gddTipoDestinoED.CodGddTipoDestino)
        Catch ex As Exception
            Throw ex
        End Try

        Return gddTipoDestinoED
    End Function
End Class
