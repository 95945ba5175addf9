' Stand-in for System.Data.OleDb, which Mono leaves unimplemented and which would need the
' Jet/Access engine besides. The classes carry the members that Dictionary.vb calls and hand the
' work on to SQLite through Mono.Data.Sqlite; the SQL and its @ parameters pass through as written.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As Global.Mono.Data.Sqlite.SqliteConnection
        Friend ReadOnly Commands As New Global.System.Collections.Generic.List(Of Global.Mono.Data.Sqlite.SqliteCommand)

        Public Sub New(ByVal connectionString As String)
            Connection = New Global.Mono.Data.Sqlite.SqliteConnection(connectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        ' SQLite keeps the file open while a command made on it lives, so Close ends those first.
        Public Sub Close()
            Commands.ForEach(Sub(command) command.Dispose())
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Friend ReadOnly Parameter As Global.Mono.Data.Sqlite.SqliteParameter

        Public Sub New(ByVal name As String, ByVal value As Object)
            Parameter = New Global.Mono.Data.Sqlite.SqliteParameter(name, value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Command As Global.Mono.Data.Sqlite.SqliteCommand

        Public ReadOnly Parameters As New Global.System.Collections.Generic.List(Of OleDbParameter)

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Command = New Global.Mono.Data.Sqlite.SqliteCommand(sql, connection.Connection)
            connection.Commands.Add(Command)
        End Sub

        Public Function ExecuteReader(Optional ByVal behavior As CommandBehavior = CommandBehavior.Default) As OleDbDataReader
            For Each param In Parameters
                Command.Parameters.Add(param.Parameter)
            Next
            Return New OleDbDataReader(Command.ExecuteReader(behavior))
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Reader As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal reader As Global.Mono.Data.Sqlite.SqliteDataReader)
            Me.Reader = reader
        End Sub

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Function GetString(ByVal i As Integer) As String
            Return Reader.GetString(i)
        End Function

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return Reader(i)
            End Get
        End Property

        Public Sub Close()
            Reader.Close()
        End Sub
    End Class

End Namespace
