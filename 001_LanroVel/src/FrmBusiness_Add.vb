''' <summary>
''' Load passes the name and mobile boxes to Mask, swallowing any exception; the button sets the
''' containing form's DialogResult to OK.
''' </summary>
Public Class FrmBusiness_Add
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        FindForm().DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmBusiness_Add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Mask(txtName, EnumMask.UserName)
            Mask(txtMobile, EnumMask.Phone)
        Catch ex As Exception
        End Try
    End Sub
End Class
