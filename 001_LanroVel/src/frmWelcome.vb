Public Class frmWelcome

    Private Sub frmWelcome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl2.Text = "Welcome to " & _ProductName & "." & vbNewLine & "Sign in, choose the company and start from the ribbon."
    End Sub

    ' Startup shows this screen until the "welcome" value is "ok".
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        setreg(_ProductName, "welcome", "ok")
        DialogResult = DialogResult.OK
    End Sub
End Class
