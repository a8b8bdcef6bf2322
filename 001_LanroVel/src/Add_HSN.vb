' Adds one HSN record: loading starts a blank row, typing IGST fills SGST and CGST with half each,
' and saving (button or Ctrl+S) writes the row and closes the form.
Imports DevExpress.XtraEditors

Public Class Add_HSN

    Private Sub Add_HSN_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A new row lets the bound editors fill a fresh record instead of overwriting an existing
        ' one.
        HSNBindingSource.AddNew()
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Try
            Me.Validate()
            ' The edit must be committed before Update, or the adapter would not write the pending
            ' row.
            Me.HSNBindingSource.EndEdit()
            Me.HSNTableAdapter.Update(Me.DrateNex_OfficeDataSet.HSN)
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub IGSTTextEdit_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles IGSTTextEdit.EditValueChanged
        Try
            ' Example: IGST 18 gives SGST and CGST 9 each. Non-numeric input makes CDbl throw,
            ' leaving both fields unchanged.
            SGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
            CGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Add_HSN_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True And e.KeyCode = Keys.S Then
                ' The save handler never reads its arguments, so passing Nothing works.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add HSN MyBase.KeyDown " &
            Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
