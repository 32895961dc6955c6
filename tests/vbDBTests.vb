''' <summary>
''' Each test creates its own HOSTn/DB directory, sets the DBPath form's text box to that host, and
''' then calls vbDB.
''' </summary>
Public Class vbDBTests

    <Fact>
    Public Sub GetData_ReturnsTheRowsThatTheWhereClausePicks()
        IO.Directory.CreateDirectory("HOST1/DB")
        ' Removing any file left by an earlier run keeps CREATE TABLE from failing on tables that
        ' already exist.
        IO.File.Delete("HOST1/DB/servay.mdb")
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=HOST1/DB/servay.mdb")
            conn.Open()
            Call New Mono.Data.Sqlite.SqliteCommand("CREATE TABLE DBPath (Path); INSERT INTO DBPath VALUES ('HOST1');" &
                "CREATE TABLE Student (Name, Grade); INSERT INTO Student VALUES ('Ann', 1), ('Bob', 2), ('Cy', 2)", conn).ExecuteNonQuery()
        End Using
        StudentServey.My.MyProject.Forms.DBPath.txtDBPath.Text = "HOST1"
        Dim rows As DataTable = New StudentServey.vbDB().GetData("select Name from Student where Grade = 2")
        Assert.Equal({"Bob", "Cy"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub GetConnection_ThrowsWhenTheShareHoldsNoServayMdb()
        ' Only the directory is made, with no servay.mdb inside it, so connecting must fail.
        IO.Directory.CreateDirectory("HOST2/DB")
        StudentServey.My.MyProject.Forms.DBPath.txtDBPath.Text = "HOST2"
        Assert.ThrowsAny(Of Exception)(Function() New StudentServey.vbDB().GetConnection())
    End Sub
End Class
