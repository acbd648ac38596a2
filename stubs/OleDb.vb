' Stand-in for the Jet OleDb classes, which exist only on Windows: the members that the program calls,
' handed on to SQLite (Mono.Data.Sqlite) on the file that Data Source names.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim file As String = ""
            ' Only Data Source is kept and every other keyword, Provider included, is ignored,
            ' whereas real OleDb needs Provider to choose its driver; backslashes become the local
            ' path separator.
            For Each part As String In connectionString.Split(";"c)
                Dim kv() As String = part.Split("="c)
                If kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = kv(1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            Sqlite = New SqliteConnection("Data Source=" & file)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly command As SqliteCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            command = New SqliteCommand(sql, connection.Sqlite)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(command.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Function GetValue(ByVal i As Integer) As Object
            Return reader.GetValue(i)
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class
End Namespace
