Module Module1
    ' Shared by the three forms: each job opens its own connection and command on these.
    Public cn As OleDb.OleDbConnection
    Public cm As OleDb.OleDbCommand
    Public adapt As OleDb.OleDbDataAdapter
    Public tbl As DataTable
    ' The search query that PROCURAR builds.
    Public sql As String
    ' The database ships beside the program.
    Public strcon As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & IO.Path.Combine(Application.StartupPath, "CRUDVBNET.db")
End Module
