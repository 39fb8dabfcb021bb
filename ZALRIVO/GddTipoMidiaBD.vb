' Reads media types from TIPO_MIDIA into GddTipoMidiaED objects, either all rows or one by code.
' Each call opens its own OleDb connection from CCafGen.GetStringConexao and closes reader and
' connection in Finally.
Imports System
Imports System.Data.OleDb

Public Class GddTipoMidiaBD

    Public Function Lista() As List(Of GddTipoMidiaED)

        Dim list As List(Of GddTipoMidiaED) = New List(Of GddTipoMidiaED)
        Dim sSQL As String

        sSQL = " SELECT * FROM TIPO_MIDIA"

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oGddTipoMidiaED As GddTipoMidiaED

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
                oGddTipoMidiaED = New GddTipoMidiaED
                ' Maps codigo to the code and descricao to the description of each row, in the
                ' order the reader returns them.
                oGddTipoMidiaED.CodGddTipoMidia = dataReader("codigo")
                oGddTipoMidiaED.Descricao = dataReader("descricao")
                list.Add(oGddTipoMidiaED)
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
    ''' A missing code returns the empty object created up front, with code 0 and description
    ''' Nothing, never Nothing itself.
    ''' </summary>
    Public Function Consulta(ByVal codGddTipoMidia As Integer) As GddTipoMidiaED

        Dim dataReader As OleDbDataReader
        Dim oGddTipoMidiaED As New GddTipoMidiaED
        Dim sSQL As String

        ' The code is joined into the SQL text directly, and only the first returned row is read.
        sSQL = " SELECT * FROM TIPO_MIDIA WHERE CODIGO = " & codGddTipoMidia

        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            If dataReader.Read() Then
                oGddTipoMidiaED.CodGddTipoMidia = dataReader("codigo")
                oGddTipoMidiaED.Descricao = dataReader("descricao")
            End If
        Catch ex As Exception
            Throw (ex)
        Finally
            ' The reader is closed only if ExecuteReader was reached. The connection is closed in
            ' every case.
            If Not dataReader Is Nothing Then
                dataReader.Close()
            End If
            con.Close()
        End Try
        Return oGddTipoMidiaED
    End Function

End Class
