' Stand-in for the Access database engine's OLE DB provider, which Mono and Linux lack. It holds
' only the System.Data.OleDb members that the forms call and hands the work to SQLite through
' Mono.Data.Sqlite: the file that the connection string's Data Source names is an SQLite database.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Connection = New Mono.Data.Sqlite.SqliteConnection(New Mono.Data.Sqlite.SqliteConnectionStringBuilder() With {.DataSource = CStr(builder("Data Source"))}.ToString())
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose()
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' OLE DB binds parameters by position: the name is not used, and the values fill the ?
        ' marks in the order they were added.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()
        Private ReadOnly commandText As String

        Public Sub New(ByVal cmdText As String)
            commandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.New(cmdText)
            Me.Connection = connection
        End Sub

        Friend Function Prepare() As Mono.Data.Sqlite.SqliteCommand
            Dim command As New Mono.Data.Sqlite.SqliteCommand(commandText, Connection.Connection)
            For Each value In Parameters.Values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = Prepare()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using command = SelectCommand.Prepare(), reader = command.ExecuteReader()
                dataTable.Load(reader)
            End Using
            Return dataTable.Rows.Count
        End Function
    End Class
End Namespace
