' Reads destination types from TIPO_DESTINO into GddTipoDestinoED objects, either all rows or one
' by code. Each call opens its own OleDb connection from CCafGen.GetStringConexao and closes
' reader and connection in Finally.
Imports System
Imports System.Data.OleDb

Public Class GddTipoDestinoBD

    Public Function Lista() As List(Of GddTipoDestinoED)

        Dim list As List(Of GddTipoDestinoED) = New List(Of GddTipoDestinoED)
        Dim sSQL As String

        sSQL = " SELECT * FROM TIPO_DESTINO "

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oGddTipoDestinoED As GddTipoDestinoED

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
                oGddTipoDestinoED = New GddTipoDestinoED
                ' Maps codigo to the code and descricao to the description of each row, in the
                ' order the reader returns them.
                oGddTipoDestinoED.CodGddTipoDestino = dataReader("codigo")
                oGddTipoDestinoED.Descricao = dataReader("descricao")
                list.Add(oGddTipoDestinoED)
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
    ''' A missing code does not give Nothing, unlike the FiscalBD lookup. The object created up
    ''' front is returned empty, with code 0 and description Nothing, so callers can test for code
    ''' 0.
    ''' </summary>
    Public Function Consulta(ByVal codGddTipoDestino As Integer) As GddTipoDestinoED

        Dim dataReader As OleDbDataReader
        Dim oGddTipoDestinoED As New GddTipoDestinoED
        Dim sSQL As String

        ' The code is joined into the SQL text directly, and only the first returned row is read.
        sSQL = " SELECT * FROM TIPO_DESTINO WHERE CODIGO = " & codGddTipoDestino

        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            If dataReader.Read() Then
                oGddTipoDestinoED.CodGddTipoDestino = dataReader("codigo")
                oGddTipoDestinoED.Descricao = dataReader("descricao")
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
        Return oGddTipoDestinoED
    End Function

End Class
