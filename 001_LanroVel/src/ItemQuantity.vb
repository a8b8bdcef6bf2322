''' <summary>
''' Asks for one number (quantity, price or discount, as LabelControl3 says), shown in a
''' FlyoutDialog by the POS screens. The caller reads TextEdit1.
''' </summary>
Public Class ItemQuantity

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ItemQuantity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Focus()
        TextEdit1.SelectAll()
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not IsNumeric(TextEdit1.Text) Then
            Msg("Enter a number")
            Exit Sub
        End If
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = DialogResult.Cancel
    End Sub
End Class
