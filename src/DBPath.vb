''' <summary>
''' Tests the database connection when OK is clicked, showing "Connected." or the exception's
''' message.
''' </summary>
Public Class DBPath

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Call New vbDB().GetConnection()
            MsgBox("Connected.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
