Imports System.IO
Public Class FrmADD_Category
    Private Sub frmVariant_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only category rows for _CompanyCode are loaded into the dataset table, so a save can
        ' write back only those rows.
        Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try

            ' Validate and EndEdit commit the cell and row still being edited; without them the
            ' last change might not reach the table before Update.
            Me.Validate()
            Master_CategoryBindingSource.EndEdit()
            ' Update sends added, changed and deleted rows to the database; the form closes only
            ' if this succeeds, otherwise it stays open with the edits kept.
            Me.Master_CategoryTableAdapter.Update(Me.DrateNex_OfficeDataSet.Master_Category)

            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 300)
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Deleted rows leave the database only when the save handler runs Update.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub frmVariant_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If (e.Control = True AndAlso e.KeyCode = Keys.S) Then
                ' Each Ctrl shortcut reuses a button handler, passing Nothing because those
                ' handlers never read sender or e.
                SimpleButton4_Click(Nothing, Nothing)

            ElseIf (e.Control = True AndAlso e.KeyCode = Keys.X) Then
                Me.Close()

            ElseIf (e.Control = True AndAlso e.KeyCode = Keys.A) Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf (e.Control = True AndAlso e.KeyCode = Keys.E) Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf (e.Control = True AndAlso e.KeyCode = Keys.D) Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            ' Only the part of the stack trace from its last letter "c" onward is appended after
            ' the full exception text.
            File.AppendAllText(path, Environment.NewLine & "Variant MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub


End Class
