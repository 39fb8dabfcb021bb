' Stand-in for the PRD1LibC library (database helpers of the CAF client), which can't be had here: only what ZALRIVO
' calls. The SQL is handed on to the CAF SQLite database through Mono.Data.Sqlite; the connection string is the one
' given to the constructor.
'
' Domain table read by GDDtrataBD.DescrDominio (the schema of the CAF database must create it):
'     CREATE TABLE DOMINIO (TABELA TEXT NOT NULL, CODIGO INTEGER NOT NULL, DESCRICAO TEXT, PRIMARY KEY (TABELA, CODIGO))
' one row per code of each domain, e.g. ('TIPO_FISCALIZACAO', 1, '...'), ('TPSITCREDEN', 1, '...').
Imports Mono.Data.Sqlite

Friend Module BancoCAF
    Friend Function Abre(sConexao As String) As SqliteConnection
        Dim con As New SqliteConnection(sConexao)
        con.Open()
        Return con
    End Function
End Module

Public Enum prTipoPRRecordset
    prTpDynaset
End Enum

''' <summary>The CAF database (the object behind CCafGen.pMDB).</summary>
Public Class PRDataBase
    Private ReadOnly msConexao As String

    Public Sub New(sConexao As String)
        msConexao = sConexao
    End Sub

    ''' <summary>Runs the SQL and returns its rows, positioned on the first one.</summary>
    Public Function OpenPRRecordSet(sSQL As String, tipo As prTipoPRRecordset) As PRRecordSet
        Dim con As SqliteConnection = Abre(msConexao)
        Try
            Dim cmd As SqliteCommand = con.CreateCommand()
            cmd.CommandText = sSQL
            Return New PRRecordSet(con, cmd.ExecuteReader())
        Catch
            con.Dispose()
            Throw
        End Try
    End Function
End Class

Public Class PRField
    Public ReadOnly Property Value As Object

    Friend Sub New(valor As Object)
        Value = valor
    End Sub
End Class

''' <summary>Rows read one at a time; the connection stays open until CloseRSet.</summary>
Public Class PRRecordSet
    Private ReadOnly moConexao As SqliteConnection
    Private ReadOnly moLeitor As SqliteDataReader
    Private mbEOF As Boolean

    Friend Sub New(con As SqliteConnection, leitor As SqliteDataReader)
        moConexao = con
        moLeitor = leitor
        mbEOF = Not leitor.Read()
    End Sub

    Public ReadOnly Property EOF As Boolean
        Get
            Return mbEOF
        End Get
    End Property

    ''' <summary>The current row's column of that name (any case); its Value is DBNull for NULL.</summary>
    Public ReadOnly Property Fields(nome As String) As PRField
        Get
            If mbEOF Then Throw New InvalidOperationException("No current record.")
            For i As Integer = 0 To moLeitor.FieldCount - 1
                If String.Equals(moLeitor.GetName(i), nome, StringComparison.OrdinalIgnoreCase) Then
                    Return New PRField(moLeitor.GetValue(i))
                End If
            Next
            Throw New IndexOutOfRangeException(nome)
        End Get
    End Property

    Public Sub MoveNext()
        mbEOF = Not moLeitor.Read()
    End Sub

    Public Sub CloseRSet()
        moLeitor.Close()
        moConexao.Dispose()
    End Sub
End Class

''' <summary>Translates domain codes into their descriptions (table DOMINIO).</summary>
Public Class GDDtrataBD
    Private ReadOnly msConexao As String

    Public Sub New(sConexao As String)
        msConexao = sConexao
    End Sub

    ''' <summary>The description of the code in the domain named tabela; "" when there is none.</summary>
    Public Function DescrDominio(tabela As String, codigo As Object) As String
        Using con As SqliteConnection = Abre(msConexao), cmd As SqliteCommand = con.CreateCommand()
            cmd.CommandText = "SELECT DESCRICAO FROM DOMINIO WHERE TABELA = ? AND CODIGO = ?"
            cmd.Parameters.Add(New SqliteParameter() With {.Value = tabela})
            cmd.Parameters.Add(New SqliteParameter() With {.Value = CStr(codigo)})
            Dim descricao As Object = cmd.ExecuteScalar()
            If descricao Is Nothing OrElse descricao Is DBNull.Value Then Return ""
            Return CStr(descricao)
        End Using
    End Function
End Class
