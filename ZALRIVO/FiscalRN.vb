''' <summary>
''' Each method creates its own FiscalBD, forwards the request and returns FiscalBD's result
''' unchanged, so any filtering, ordering or lookup is done there. Lista passes the given FiscalED
''' on, ListaFiscais calls FiscalBD.Lista with no argument, and the rest look up FiscalED data by
''' fiscalizacao or fiscal number.
''' </summary>
Public Class FiscalRN

    Public Function Lista(ByVal fiscalED As FiscalED) As List(Of FiscalED)
        Dim fiscalBD As New FiscalBD
        Dim liFiscal As New List(Of FiscalED)

        Try
            ' Replaces the preallocated empty list, so the caller gets exactly what FiscalBD
            ' returns, Nothing included.
            liFiscal = fiscalBD.Lista(fiscalED)
        Catch ex As Exception
            Throw ex
        End Try

        Return liFiscal
    End Function

    Public Function ListaFiscais() As List(Of FiscalED)
        Dim fiscalBD As New FiscalBD
        Dim liFiscal As New List(Of FiscalED)

        Try
            ' prSelecionaFiscal loads this list when CCafGen.Logado() is false, and it comes with
            ' no availability filter.
            liFiscal = fiscalBD.Lista
        Catch ex As Exception
            Throw ex
        End Try

        Return liFiscal
    End Function

    Public Function BuscaFiscaisDaFiscalizacao(ByVal nroIntFiscalizacao As Long) As List(Of FiscalED)
        Dim fiscalBD As New FiscalBD
        Dim liFiscal As New List(Of FiscalED)

        Try
            liFiscal = fiscalBD.BuscaFiscaisDaFiscalizacao(nroIntFiscalizacao)
        Catch ex As Exception
            Throw ex
        End Try

        Return liFiscal
    End Function


    Public Function Consulta(ByVal nroIntFiscal As Long) As FiscalED
        Dim fiscalBD As New FiscalBD
        Dim fiscalED As FiscalED

        Try
            fiscalED = fiscalBD.Consulta(nroIntFiscal)
        Catch ex As Exception
            Throw ex
        End Try

        Return fiscalED
    End Function

    Public Function ConsultaNomeFiscal(ByVal nroIntFiscal As Long) As String
        Dim fiscalBD As New FiscalBD
        Try
            ' The Return sits inside Try, so a failed lookup is rethrown and no default name is
            ' ever produced.
            Return fiscalBD.ConsultaNomeFiscal(nroIntFiscal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
