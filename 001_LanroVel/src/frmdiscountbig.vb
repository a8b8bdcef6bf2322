''' <summary>
''' Discount on one bill line. ftotal holds the line total; the discount is typed as a percent, an
''' amount or the amount to pay, and stotal shows the total after it. On OK the discount amount is
''' left in EditRecordInvoiceID, which the POS screens divide by the quantity.
''' </summary>
Public Class frmdiscountbig

    Dim Busy As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        If Busy Then Exit Sub
        Busy = True
        Dim amount = Val(ftotal.Text) * Val(TextEdit1.Text) / 100
        TextEdit2.Text = Math.Round(amount, 2).ToString
        TextEdit3.Text = Math.Round(Val(ftotal.Text) - amount, 2).ToString
        stotal.Text = TextEdit3.Text
        Busy = False
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        If Busy Then Exit Sub
        Busy = True
        Dim amount = Val(TextEdit2.Text)
        TextEdit1.Text = If(Val(ftotal.Text) = 0, "0", Math.Round(amount * 100 / Val(ftotal.Text), 2).ToString)
        TextEdit3.Text = Math.Round(Val(ftotal.Text) - amount, 2).ToString
        stotal.Text = TextEdit3.Text
        Busy = False
    End Sub

    Private Sub TextEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit3.EditValueChanged
        If Busy Then Exit Sub
        Busy = True
        Dim amount = Val(ftotal.Text) - Val(TextEdit3.Text)
        TextEdit2.Text = Math.Round(amount, 2).ToString
        TextEdit1.Text = If(Val(ftotal.Text) = 0, "0", Math.Round(amount * 100 / Val(ftotal.Text), 2).ToString)
        stotal.Text = TextEdit3.Text
        Busy = False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim amount = Val(ftotal.Text) - Val(stotal.Text)
        If amount < 0 Or amount > Val(ftotal.Text) Then
            Msg("The discount must be between 0 and the total")
            Exit Sub
        End If
        EditRecordInvoiceID = amount.ToString
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = DialogResult.Cancel
    End Sub
End Class
