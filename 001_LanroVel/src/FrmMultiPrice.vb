' Lets the user pick a category and open a multi-price editor for it. On load, the category lookup
' is filled with the current company's categories. The lookup's plus button opens the add-category
' form and then reloads the list. Any exception is shown to the user and appended to a log file.
Imports System.IO

Public Class frmMultiPrice
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' An edit value of 0 counts as no category chosen.
            If LookUpEdit1.EditValue <> 0 Then
                Child(New FrmMultiPrice_Set(LookUpEdit1.EditValue), False)
            Else
                MessageBox.Show("Please Select Category")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            ' Appends a heading, the full exception text and the stack trace from its last "c"
            ' onward.
            File.AppendAllText(path, Environment.NewLine + " Multi Price Update " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub frmMultiPrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only categories for _CompanyCode are loaded.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(path, Environment.NewLine + " Multi Price Load " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub LookUpEdit1_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit1.ButtonClick
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus) Then
            Child(New FrmADD_Category(), False)
            ' Reloads the company's categories so the lookup shows the table's current rows.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        End If
    End Sub
End Class
