<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBPath
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDBPath = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtDBPath
        '
        Me.txtDBPath.Location = New System.Drawing.Point(12, 12)
        Me.txtDBPath.Name = "txtDBPath"
        Me.txtDBPath.Size = New System.Drawing.Size(180, 20)
        Me.txtDBPath.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(198, 10)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'DBPath
        '
        Me.ClientSize = New System.Drawing.Size(285, 45)
        Me.Controls.Add(Me.txtDBPath)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "DBPath"
        Me.Text = "DBPath"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents txtDBPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
