Imports System
Imports System.Data.OleDb

''' <summary>
''' Reads teams from CAFEQUIPE and their inspectors from CAFEQUIPEFISCAL. Each method opens its own
''' connection from CCafGen.GetStringConexao and closes it in Finally.
''' </summary>
Public Class EquipeBD

    ''' <summary>
    ''' Maps every CAFEQUIPE row through LeEquipe. An empty table yields an empty list, not Nothing,
    ''' and with no ORDER BY the row order is whatever the database returns.
    ''' </summary>
    Public Function ListaEquipes() As List(Of EquipeED)

        Dim list As List(Of EquipeED) = New List(Of EquipeED)
        Dim sSQL As String = "SELECT * FROM CAFEQUIPE"

        ' Left unassigned so it is Nothing if opening or executing fails, which the Finally check
        ' relies on before closing.
        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand

        Try
            'Abre uma conexao com o banco de dados
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            Do While dataReader.Read()
                list.Add(LeEquipe(dataReader))
            Loop
        Catch ex As Exception
            ' The exception goes back to the caller, and Finally still closes the reader and
            ' connection on the way out.
            Throw (ex)
        Finally
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            ' Closed after the reader. Calling Close on a connection whose Open failed does no
            ' harm.
            con.Close()
        End Try
        Return list
    End Function

    ''' <summary>
    ''' The team's current inspectors (membership with no end date): NomeFiscal, NroIntFiscal and
    ''' NroMatriculaId.
    ''' </summary>
    Public Function BuscaNomeFiscaisPorEquipe(ByVal nroIntEquipe As Integer) As List(Of FiscalED)

        Dim list As List(Of FiscalED) = New List(Of FiscalED)
        Dim sSQL As String
        ' OleDb uses positional ? placeholders, so the single parameter added below binds by
        ' position, not by its name. The join has no DISTINCT, so an inspector with two open
        ' memberships in the same team appears twice.
        sSQL = " SELECT nomeFiscal, F.nroIntFiscal , nroMatriculaId " & _
               " FROM CAFEQUIPEFISCAL E, CAFFISCAL F " & _
               " WHERE E.nroIntEquipe = ? AND E.dthFinalVigencia is null AND E.nroIntFiscal = F.nroIntFiscal "

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oFiscal As FiscalED

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            cmd.Parameters.AddRange(New OleDbParameter() {New OleDbParameter("nroIntEquipe", nroIntEquipe)})
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            Do While dataReader.Read()
                oFiscal = New FiscalED
                ' A NULL column leaves that FiscalED property at its default instead of failing
                ' the conversion.
                If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                    oFiscal.NomeFiscal = dataReader("nomeFiscal")
                End If
                If Not dataReader("nroIntFiscal") Is System.DBNull.Value Then
                    oFiscal.NroIntFiscal = dataReader("nroIntFiscal")
                End If
                If Not dataReader("nroMatriculaId") Is System.DBNull.Value Then
                    oFiscal.NroMatriculaId = dataReader("nroMatriculaId")
                End If
                list.Add(oFiscal)
            Loop
        Catch ex As Exception
            Throw (ex)
        Finally
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Returns "" when no team has this number.
    ''' </summary>
    Public Function BuscaNomeEquipe(ByVal nroIntEquipe As Integer) As String
        ' Reuses ConsultaEquipe, so this runs one query on one connection. A team whose Descricao
        ' is still Nothing after LeEquipe also gives "".
        Dim oEquipe As EquipeED = ConsultaEquipe(nroIntEquipe)
        If oEquipe Is Nothing OrElse oEquipe.Descricao Is Nothing Then
            Return ""
        End If
        Return oEquipe.Descricao
    End Function

    ''' <summary>
    ''' Returns Nothing when no team has this number.
    ''' </summary>
    Public Function ConsultaEquipe(ByVal nroIntEquipe As Integer) As EquipeED

        Dim sSQL As String = "SELECT * FROM CAFEQUIPE WHERE nroIntEquipe = ?"
        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oEquipeED As EquipeED

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            cmd.Parameters.AddRange(New OleDbParameter() {New OleDbParameter("nroIntEquipe", nroIntEquipe)})
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            ' Only the first matching row is read. If none matches, oEquipeED is never assigned
            ' and Nothing is returned.
            If dataReader.Read() Then
                oEquipeED = LeEquipe(dataReader)
            End If
        Catch ex As Exception
            Throw (ex)
        Finally
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return oEquipeED
    End Function

    ''' <summary>
    ''' Reads the four columns by name, so the SELECT * queries must return nroIntEquipe, descricao,
    ''' seqAtu and tpSituacao; a missing column throws IndexOutOfRangeException. Values are
    ''' converted implicitly to the EquipeED property types, and a NULL leaves the property at its
    ''' default.
    ''' </summary>
    Private Function LeEquipe(ByVal dataReader As OleDbDataReader) As EquipeED
        Dim oEquipeED As New EquipeED
        If Not dataReader("nroIntEquipe") Is System.DBNull.Value Then
            oEquipeED.NroIntEquipe = dataReader("nroIntEquipe")
        End If
        If Not dataReader("descricao") Is System.DBNull.Value Then
            oEquipeED.Descricao = dataReader("descricao")
        End If
        If Not dataReader("seqAtu") Is System.DBNull.Value Then
            oEquipeED.SeqAtu = dataReader("seqAtu")
        End If
        If Not dataReader("tpSituacao") Is System.DBNull.Value Then
            oEquipeED.TpSituacao = dataReader("tpSituacao")
        End If
        Return oEquipeED
    End Function

End Class
