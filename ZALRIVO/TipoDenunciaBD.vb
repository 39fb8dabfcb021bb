' Reads complaint types from CAFTIPODENUNCIA into TipoDenunciaED objects, either all rows or one
' by internal number. Each call opens its own OleDb connection from CCafGen.GetStringConexao and
' closes reader and connection in Finally.
Imports System.Data.OleDb
Public Class TipoDenunciaBD

    Public Function Lista() As List(Of TipoDenunciaED)

        Dim list As List(Of TipoDenunciaED) = New List(Of TipoDenunciaED)
        Dim sSQL As String

        sSQL = " SELECT * FROM CAFTIPODENUNCIA"

        Dim dataReader As OleDbDataReader
        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim oTipoDenunciaED As TipoDenunciaED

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
                oTipoDenunciaED = New TipoDenunciaED
                ' Maps nroIntTipoDenuncia and descricao of each row, in the order the reader
                ' returns them.
                oTipoDenunciaED.NroIntTipoDenuncia = dataReader("nroIntTipoDenuncia")
                oTipoDenunciaED.Descricao = dataReader("descricao")
                list.Add(oTipoDenunciaED)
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
    ''' A number with no matching row returns the empty object created up front, with number 0 and
    ''' description Nothing, never Nothing itself.
    ''' </summary>
    Public Function Consulta(ByVal nroIntTipoDenuncia As Integer) As TipoDenunciaED

        Dim dataReader As OleDbDataReader
        Dim oTipoDenunciaED As New TipoDenunciaED
        Dim sSQL As String

        ' The number is joined into the SQL text directly, and only the first returned row is
        ' read.
        sSQL = " SELECT * FROM CAFTIPODENUNCIA WHERE nroIntTipoDenuncia = " & nroIntTipoDenuncia

        Dim con As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand

        Try
            con.ConnectionString = CCafGen.GetStringConexao
            cmd.CommandText = sSQL
            con.Open()
            cmd.Connection = con
            dataReader = cmd.ExecuteReader()
            If dataReader.Read() Then
                oTipoDenunciaED.NroIntTipoDenuncia = dataReader("nroIntTipoDenuncia")
                oTipoDenunciaED.Descricao = dataReader("descricao")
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
        Return oTipoDenunciaED
    End Function

End Class
