''' <summary>
''' Looks up one TipoDenunciaED by number through a new TipoDenunciaBD and rethrows any failure.
''' </summary>
Public Class TipoDenunciaRN

    Public Function Consulta(ByVal nroIntTipoDenuncia As Integer) As TipoDenunciaED
        Dim tipoDenunciaBD As New TipoDenunciaBD
        Try
            Return tipoDenunciaBD.Consulta(nroIntTipoDenuncia)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
