Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.StudentServey.DBPath
        End Sub
    End Class
End Namespace
