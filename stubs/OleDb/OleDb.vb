' Stand-in for System.Data.OleDb (the OleDb data provider of the .NET Framework): Mono does not implement it (its
' constructors throw "OleDb is not implemented.") and OleDb providers are Windows DLLs. Only the members that ZALRIVO's
' BD classes call are here; they hand the SQL, with its positional ? parameters, on to Mono.Data.Sqlite (Debian's
' libsqlite3 underneath) on the database file that the connection string names ("Data Source=<file>").
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    ''' <summary>Connection to the database file named by ConnectionString's "Data Source".</summary>
    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Conexao As SqliteConnection

        Public Sub Open()
            Conexao = New SqliteConnection(ConnectionString)
            Conexao.Open()
        End Sub

        Public Sub Close()
            If Conexao IsNot Nothing Then
                Conexao.Dispose()
                Conexao = Nothing
            End If
        End Sub
    End Class

    ''' <summary>A parameter bound by its position to the next ? of the command text; its name is not used.</summary>
    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(nome As String, valor As Object)
            ParameterName = nome
            Value = valor
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd As SqliteCommand = Connection.Conexao.CreateCommand()
            cmd.CommandText = CommandText
            For Each p As OleDbParameter In Parameters
                ' Unnamed, so Mono.Data.Sqlite binds them to the ? marks in order.
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return New OleDbDataReader(cmd, cmd.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly comando As SqliteCommand
        Private ReadOnly leitor As SqliteDataReader

        Friend Sub New(comando As SqliteCommand, leitor As SqliteDataReader)
            Me.comando = comando
            Me.leitor = leitor
        End Sub

        Public Function Read() As Boolean
            Return leitor.Read()
        End Function

        ''' <summary>The value of the current row's column of that name (any case); DBNull for NULL.</summary>
        Default Public ReadOnly Property Item(coluna As String) As Object
            Get
                For i As Integer = 0 To leitor.FieldCount - 1
                    If String.Equals(leitor.GetName(i), coluna, StringComparison.OrdinalIgnoreCase) Then
                        Return leitor.GetValue(i)
                    End If
                Next
                Throw New IndexOutOfRangeException(coluna)
            End Get
        End Property

        Public Sub Close()
            leitor.Close()
            comando.Dispose()
        End Sub
    End Class

End Namespace
