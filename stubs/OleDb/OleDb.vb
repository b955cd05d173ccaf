' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which cannot be had here.
' The database that "Data Source" names is a SQLite file; the SQL goes on to SQLite unchanged.

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Inherits SqliteConnection

        ' Takes the Data Source of a Jet connection string: |DataDirectory| expands, \ separates folders, and the file must exist.
        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim source As Object = Nothing
                If New DbConnectionStringBuilder() With {.ConnectionString = value}.TryGetValue("Data Source", source) Then
                    Dim dataDirectory = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppContext.BaseDirectory)
                    Dim file = CStr(source).Replace("|DataDirectory|", dataDirectory & "\").Replace("\"c, IO.Path.DirectorySeparatorChar)
                    value = New SqliteConnectionStringBuilder() With {.DataSource = file, .Mode = SqliteOpenMode.ReadWrite}.ToString()
                End If
                MyBase.ConnectionString = value
            End Set
        End Property

        ' The "Tables" collection: one row a table or view, with TABLE_NAME and TABLE_TYPE.
        Public Overrides Function GetSchema(collectionName As String) As DataTable
            If Not String.Equals(collectionName, "Tables", StringComparison.OrdinalIgnoreCase) Then Return MyBase.GetSchema(collectionName)
            Dim tables As New DataTable("Tables")
            Using command As New SqliteCommand("SELECT name AS TABLE_NAME, upper(type) AS TABLE_TYPE FROM sqlite_master WHERE type IN ('table', 'view')", Me)
                tables.Load(command.ExecuteReader())
            End Using
            Return tables
        End Function
    End Class

    Public Class OleDbCommand
        Inherits SqliteCommand
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
