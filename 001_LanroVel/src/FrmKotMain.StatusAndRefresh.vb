' Handles the buttons, status combo and detail grid focus on this user control: one button calls
' Fill, another opens RptPendingKotItem through Child, and the other two handlers keep
' SimpleButton9's caption in step with the status and the focused row.
Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call Fill()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

            ' Any exception while opening the report is shown to the user.
            Call Child(New RptPendingKotItem, False)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CmbStauts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStauts.SelectedIndexChanged
        Try
            ' Only the exact text "Pending" makes the caption say "Complate"; any other status,
            ' including an empty one, makes it say "Pending".
            If CmbStauts.Text = "Pending" Then
                SimpleButton9.Text = "Kot Complate"
            Else
                SimpleButton9.Text = "Kot Pending"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView
            view = sender
            If view Is Nothing Then Exit Sub
            ' The caption includes the focused row's ColDetailKot value. For example, a value of
            ' 12 with status "Pending" gives "Kot 12 Complate". Any exception is swallowed, so the
            ' caption keeps its previous text.
            If CmbStauts.Text = "Pending" Then
                SimpleButton9.Text = "Kot " & GridView2.GetFocusedRowCellValue(ColDetailKot) & " Complate"
            Else
                SimpleButton9.Text = "Kot " & GridView2.GetFocusedRowCellValue(ColDetailKot) & " Pending"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Delegate Sub EnterKeyEventHandler(sender As Object, e As KeyEventArgs)
End Class
