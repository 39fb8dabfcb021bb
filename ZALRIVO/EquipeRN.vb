''' <summary>
''' Passes every EquipeED and FiscalED query straight through to a new EquipeBD created for each
''' call, and returns its lists, names or records unchanged.
''' </summary>
Public Class EquipeRN

    Public Function ListaEquipes() As List(Of EquipeED)
        Dim liEquipe As New List(Of EquipeED)
        Dim equipeBD As New EquipeBD
        Try
            ' The empty list built above is thrown away once this call returns, so a Nothing from
            ' EquipeBD reaches the caller as Nothing.
            liEquipe = equipeBD.ListaEquipes
        Catch ex As Exception
            Throw ex
        End Try

        Return liEquipe
    End Function

    Public Function BuscaNomeFiscaisPorEquipe(ByVal nroIntEquipe As Integer) As List(Of FiscalED)
        Dim liFiscal As New List(Of FiscalED)
        Dim equipeBD As New EquipeBD
        Try
            liFiscal = equipeBD.BuscaNomeFiscaisPorEquipe(nroIntEquipe)
        Catch ex As Exception
            Throw ex
        End Try

        Return liFiscal
    End Function

    Public Function BuscaNomeEquipe(ByVal nroIntEquipe As Integer) As String
        Dim equipeBD As New EquipeBD

        ' There is no Try here or in ConsultaEquipe, so EquipeBD exceptions reach the caller
        ' directly, just as the rethrow above delivers them.
        Return equipeBD.BuscaNomeEquipe(nroIntEquipe)

    End Function

    Public Function ConsultaEquipe(ByVal nroIntEquipe As Integer) As EquipeED
        Dim equipeBD As New EquipeBD
        Dim equipeED As EquipeED

        equipeED = equipeBD.ConsultaEquipe(nroIntEquipe)

        Return equipeED
    End Function

End Class
