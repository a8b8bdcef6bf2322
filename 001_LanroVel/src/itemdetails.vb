''' <summary>
''' Shows a bill line's GST discount, rate, tax and taxable value (TextEdit15-18), filled by the
''' POS screens before the FlyoutDialog opens.
''' </summary>
Public Class itemdetails

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        FindForm.DialogResult = DialogResult.OK
    End Sub
End Class
