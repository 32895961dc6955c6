' Runs SQL queries against an Access database whose server location comes from the DBPath form,
' returning each result as a DataTable.
Imports System.Data.OleDb

Public Class vbDB

    Private connStr As String = ""

    Public Function GetConnection()

        Dim sql As String = " select Path from DBPath"
        Dim dta As OleDbDataAdapter
        Dim dtb As DataTable
        dtb = New DataTable
        ' The text box value becomes the host of a UNC path, giving \\value\DB\servay.mdb.
        connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\" & DBPath.txtDBPath.Text & "\DB\servay.mdb"
        dta = New OleDbDataAdapter(sql, connStr)
        dta.Fill(dtb)
        dta.Dispose()
    End Function

    Public Function GetData(ByVal QUERY As String) As DataTable
        Dim dta As OleDbDataAdapter
        Dim dtb As DataTable

        ' This call must come first because it is what sets connStr, and it rebuilds connStr on
        ' every query.
        Call GetConnection()

        dtb = New DataTable
        dta = New OleDbDataAdapter(QUERY, connStr)
        dta.Fill(dtb)
        dta.Dispose()

        Return dtb
    End Function


End Class
