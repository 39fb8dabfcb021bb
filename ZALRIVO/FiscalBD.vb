' Reads inspector records from the CAFFISCAL table into FiscalED objects. Each method builds its
' SQL, opens its own OleDb connection from CCafGen.GetStringConexao, reads the rows and copies
' non-null columns into properties. Reader and connection are closed in Finally, so nothing stays
' open between calls. The filtered listing builds its WHERE clause from whichever filter fields
' are filled. The team lookup joins the fiscalization, team and inspector tables, and when
' CCafGen.Logado is true it reads through CCafGen.pMDB instead of OleDb. Null columns leave the
' object's defaults in place: 0 for numbers and Nothing for strings.
Imports System
Imports System.Data.OleDb

Public Class FiscalBD

    ''' <summary>
    ''' Returns the inspectors that match every filled field of the filter object, combined with
    ''' AND. A field at its empty value adds no condition: 0 for the registration number, empty text
    ''' for the operator code, and empty or blank text for name and CPF. An all-empty filter returns
    ''' the whole table. Example: registration 0, operator code "X" and name "ana" give SELECT *
    ''' FROM CAFFISCAL WHERE codOperKsca01 = ? AND nomeFiscal LIKE ? with parameters "X" and
    ''' "%ana%".
    ''' </summary>
    Public Function Lista(ByVal fiscalED As FiscalED) As List(Of FiscalED)

        ' Tracks whether WHERE has been written yet, so the first condition gets WHERE and each
        ' later one gets AND.
        Dim bFirst As Boolean = True

        Dim list As List(Of FiscalED) = New List(Of FiscalED)
        Dim parametros As List(Of OleDbParameter) = New List(Of OleDbParameter)

        Dim sSQL As String
        sSQL = "SELECT * FROM CAFFISCAL"

        With fiscalED
            ' The registration number goes straight into the SQL text rather than as a parameter.
            ' Being the first possible condition, it never needs an AND before it.
            If Not .NroMatriculaId.Equals(0L) Then
                If bFirst Then
                    sSQL = sSQL & " WHERE "
                    bFirst = False
                End If
                sSQL = sSQL & " nroMatriculaId = '" & .NroMatriculaId & "'"
            End If

            If Not .codOperKSca01.Equals("") Then
                If bFirst Then
                    sSQL = sSQL & " WHERE "
                    bFirst = False
                Else
                    sSQL = sSQL & " AND "
                End If
                ' OleDb binds ? markers by position, so parameters must be added in the same order
                ' as their clauses. The name given to each parameter plays no part in matching.
                sSQL = sSQL & " codOperKsca01 = ?"
                parametros.Add(New OleDbParameter("codOperKsca01", .codOperKSca01))
            End If

            If Not Trim(.NomeFiscal).Equals("") Then
                If bFirst Then
                    sSQL = sSQL & " WHERE "
                    bFirst = False
                Else
                    sSQL = sSQL & " AND "
                End If
                sSQL = sSQL & " nomeFiscal LIKE ?"
                ' Wrapping the name in % lets LIKE match it anywhere within nomeFiscal. The
                ' untrimmed value is used, so any surrounding spaces become part of the pattern.
                parametros.Add(New OleDbParameter("nomeFiscal", "%" & .NomeFiscal & "%"))
            End If

            If Not Trim(.CpfFiscal).Equals("") Then
                If bFirst Then
                    sSQL = sSQL & " WHERE "
                    bFirst = False
                Else
                    sSQL = sSQL & " AND "
                End If
                sSQL = sSQL & " cpfFiscal = ?"
                parametros.Add(New OleDbParameter("cpfFiscal", .CpfFiscal))
            End If

        End With

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oFiscalED As FiscalED
        Try
            'Abre uma conexao com o banco de dados
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            ' Attaches the parameters collected above, in their order, before the command runs.
            cmd.Parameters.AddRange(parametros.ToArray())
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            'Enquanto houverem registros, os mesmos sao
            'adicionados no objeto List a ser retornado
            Do While dataReader.Read()
                oFiscalED = New FiscalED
                ' Each column is copied only when it is not DBNull, because DBNull cannot be
                ' converted to these typed properties. Skipped columns keep the defaults of a new
                ' FiscalED.
                If Not dataReader("nroMatriculaId") Is System.DBNull.Value Then
                    oFiscalED.NroMatriculaId = dataReader("nroMatriculaId")
                End If
                If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                    oFiscalED.NomeFiscal = dataReader("nomeFiscal")
                End If
                If Not dataReader("codOperKsca01") Is System.DBNull.Value Then
                    oFiscalED.codOperKSca01 = dataReader("codOperKsca01")
                End If
                If Not dataReader("siglaClienteKsca01") Is System.DBNull.Value Then
                    oFiscalED.siglaClienteKSca01 = dataReader("siglaClienteKsca01")
                End If
                If Not dataReader("nroIntFiscal") Is System.DBNull.Value Then
                    oFiscalED.NroIntFiscal = dataReader("nroIntFiscal")
                End If
                If Not dataReader("cpfFiscal") Is System.DBNull.Value Then
                    oFiscalED.CpfFiscal = dataReader("cpfFiscal")
                End If
                list.Add(oFiscalED)
            Loop
        Catch ex As Exception
            Throw (ex)
        Finally
            ' The reader exists only if ExecuteReader was reached, so it is closed only then. The
            ' connection is closed afterwards in every case, including after an error.
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Returns every row of CAFFISCAL with no filter, mapping the same columns as the filtered
    ''' overload. An empty table gives an empty list.
    ''' </summary>
    Public Function Lista() As List(Of FiscalED)

        Dim list As List(Of FiscalED) = New List(Of FiscalED)

        Dim sSQL As String
        sSQL = "SELECT * FROM CAFFISCAL"

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oFiscalED As FiscalED

        Try
            'Abre uma conexao com o banco de dados
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            'Enquanto houverem registros, os mesmos sao
            'adicionados no objeto List a ser retornado
            Do While dataReader.Read()
                oFiscalED = New FiscalED
                If Not dataReader("nroMatriculaId") Is System.DBNull.Value Then
                    oFiscalED.NroMatriculaId = dataReader("nroMatriculaId")
                End If
                If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                    oFiscalED.NomeFiscal = dataReader("nomeFiscal")
                End If
                If Not dataReader("codOperKsca01") Is System.DBNull.Value Then
                    oFiscalED.codOperKSca01 = dataReader("codOperKsca01")
                End If
                If Not dataReader("siglaClienteKsca01") Is System.DBNull.Value Then
                    oFiscalED.siglaClienteKSca01 = dataReader("siglaClienteKsca01")
                End If
                If Not dataReader("nroIntFiscal") Is System.DBNull.Value Then
                    oFiscalED.NroIntFiscal = dataReader("nroIntFiscal")
                End If
                If Not dataReader("cpfFiscal") Is System.DBNull.Value Then
                    oFiscalED.CpfFiscal = dataReader("cpfFiscal")
                End If
                list.Add(oFiscalED)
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
    ''' Esse Metodo retorna uma coleçao de fiscais pertencentes a uma fiscalizacao
    ''' </summary>
    ''' <param name="nroIntFiscalizacao"></param>
    ''' <returns>Coleçao List de registros de fiscais pertencentes !uma fiscalizacao</returns>
    ''' <remarks></remarks>
    Public Function BuscaFiscaisDaFiscalizacao(ByVal nroIntFiscalizacao As Integer) As List(Of FiscalED)

        ' Each result holds only the name, internal number and registration number; other FiscalED
        ' properties stay at their defaults.
        Dim list As List(Of FiscalED) = New List(Of FiscalED)

        Dim sSQL As String
        sSQL = " SELECT nomeFiscal, F.nroIntFiscal , nroMatriculaId " & _
               " FROM CAFFISCALIZACAO  C, " & _
               "      CAFEQUIPEFISCAL  E, " & _
               "      CAFFISCAL        F "
        ' Links the fiscalization to its team and the team to its inspectors. Only team
        ' memberships whose dthFinalVigencia is null are kept, so inspectors whose membership has
        ' an end date are left out. The fiscalization number is placed directly into the SQL text.
        sSQL = sSQL & " WHERE C.nroIntFiscalizacao =  " & nroIntFiscalizacao
        sSQL = sSQL & " AND C.nroIntEquipe =  E.nroIntEquipe"
        sSQL = sSQL & " AND E.dthFinalVigencia is null "
        sSQL = sSQL & " AND E.nroIntFiscal  = F.nroIntFiscal "

        dim oFiscal as FiscalED

        ' When CCafGen.Logado is true the query runs through the shared CCafGen.pMDB recordset;
        ' otherwise a separate OleDb connection is opened. Both paths fill the list in the same
        ' way.
        If CCafGen.Logado Then
            Dim oRs As PRD1LibC.PRRecordSet
            Try
                oRs = CCafGen.pMDB.OpenPRRecordSet(sSQL,PRD1LibC.prTipoPRRecordset.prTpDynaset)
                'Enquanto houverem registros, os mesmos sao
                'adicionados no objeto List a ser retornado
                Do While Not oRs.EOF
                    oFiscal = New FiscalED
                    If Not oRs.Fields("nomeFiscal").Value Is System.DBNull.Value Then
                        oFiscal.NomeFiscal = oRs.Fields("nomeFiscal").Value
                    End If
                    If Not oRs.Fields("NroIntFiscal").Value Is System.DBNull.Value Then
                        oFiscal.NroIntFiscal = oRs.Fields("NroIntFiscal").Value
                    End If
                    If Not oRs.Fields("NroMatriculaId").Value Is System.DBNull.Value Then
                        oFiscal.NroMatriculaId = oRs.Fields("NroMatriculaId").Value
                    End If
                    list.Add(oFiscal)
                    ' Advances the recordset; without this, EOF is never reached and the loop does
                    ' not end.
                    oRs.MoveNext
                Loop
            Catch ex As Exception
                Throw(ex)
            Finally
                ' Closes the recordset when it was opened, even after an error.
                If Not oRs Is Nothing Then oRs.CloseRSet
            End Try
        Else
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
                'Enquanto houverem registros, os mesmos sao
                'adicionados no objeto List a ser retornado
                Do While dataReader.Read()
                    oFiscal = New FiscalED
                    If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                        oFiscal.NomeFiscal = dataReader("nomeFiscal")
                    End If
                    ' These column names differ in case from the SELECT list. The OleDb reader
                    ' still finds them because its name lookup falls back to a case-insensitive
                    ' match.
                    If Not dataReader("NroIntFiscal") Is System.DBNull.Value Then
                        oFiscal.NroIntFiscal = dataReader("NroIntFiscal")
                    End If
                    If Not dataReader("NroMatriculaId") Is System.DBNull.Value Then
                        oFiscal.NroMatriculaId = dataReader("NroMatriculaId")
                    End If
                    list.Add(oFiscal)
                Loop
            Catch ex As Exception
                Throw(ex)
            Finally
                If Not dataReader Is Nothing Then
                    dataReader.Close()
                End If
                con.Close()
            End Try
        End If
        
        Return list
    End Function

    ''' <summary>
    ''' Loads the full record of one inspector by internal number, including phone and email, which
    ''' the listings do not read. When no row matches the result is Nothing, so callers must check
    ''' before using it.
    ''' </summary>
    Public Function Consulta(ByVal nroIntFiscal As Long) As FiscalED

        Dim sqlConsulta As String

        sqlConsulta = " SELECT * FROM CAFFISCAL WHERE nroIntFiscal = " & nroIntFiscal
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim dataReader As OleDbDataReader
        Dim oFiscalED As FiscalED

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sqlConsulta
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            ' Only the first returned row is used.
            If dataReader.Read() Then
                oFiscalED = New FiscalED
                With oFiscalED
                    If Not dataReader("nroIntFiscal") Is System.DBNull.Value Then
                        .NroIntFiscal = dataReader("nroIntFiscal")
                    End If
                    If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                        .NomeFiscal = dataReader("nomeFiscal")
                    End If
                    If Not dataReader("nroMatriculaID") Is System.DBNull.Value Then
                        .NroMatriculaId = dataReader("nroMatriculaID")
                    End If
                    If Not dataReader("codOperKsca01") Is System.DBNull.Value Then
                        .codOperKSca01 = dataReader("codOperKsca01")
                    End If
                    If Not dataReader("siglaClienteKsca01") Is System.DBNull.Value Then
                        .SiglaClienteKSca01 = dataReader("siglaClienteKsca01")
                    End If
                    If Not dataReader("cpfFiscal") Is System.DBNull.Value Then
                        .CpfFiscal = dataReader("cpfFiscal")
                    End If
                    If Not dataReader("nroCelular") Is System.DBNull.Value Then
                        .NroCelular = dataReader("nroCelular")
                    End If
                    If Not dataReader("email") Is System.DBNull.Value Then
                        .Email = dataReader("email")
                    End If
                End With
            End If
        Catch ex As Exception
            Throw (ex)
        Finally
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return oFiscalED
    End Function

    ''' <summary>
    ''' Returns just the name of one inspector. The result is an empty string when no row matches or
    ''' the name is null.
    ''' </summary>
    Public Function ConsultaNomeFiscal(ByVal nroIntFiscal As Long) As String

        Dim sqlConsulta As String

        sqlConsulta = " SELECT nomeFiscal FROM CAFFISCAL WHERE nroIntFiscal = " & nroIntFiscal
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim dataReader As OleDbDataReader
        Dim sRetorno As String = ""

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sqlConsulta
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            If dataReader.Read() Then
                If Not dataReader("nomeFiscal") Is System.DBNull.Value Then
                    sRetorno = dataReader("nomeFiscal")
                End If
            End If
        Catch ex As Exception
            Throw (ex)
        Finally
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return sRetorno
    End Function


End Class
