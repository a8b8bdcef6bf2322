Public Class frmWhats_New

    Private Sub frmWhats_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl2.Text = "Version " & _verson & " (build " & _Build & ")"
    End Sub

    ' Startup shows this screen until the "whatsnew" value holds the running version.
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        setreg(_ProductName, "whatsnew", _verson)
        DialogResult = DialogResult.OK
    End Sub
End Class
