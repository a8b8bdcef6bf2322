''' <summary>
''' Asks for the remark of a bill line (a note for the kitchen); the caller reads TextEdit1 when the
''' FlyoutDialog closes with OK.
''' </summary>
Public Class FrmRemrak_Add

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmRemrak_Add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = DialogResult.Cancel
    End Sub
End Class
