' Stands in for the Jet OLE DB provider, which Mono lacks: the share \\HOST\DB\servay.mdb is the SQLite file HOST/DB/servay.mdb under the current directory.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Private adapter As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal connStr As String)
            Dim share As String = connStr.Substring(connStr.IndexOf("Data Source=") + 12).TrimStart("\"c).Replace("\", "/")
            adapter = New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & share & ";FailIfMissing=True")
        End Sub

        Public Function Fill(ByVal table As DataTable) As Integer
            Return adapter.Fill(table)
        End Function

        Public Sub Dispose()
            adapter.Dispose()
        End Sub
    End Class
End Namespace
