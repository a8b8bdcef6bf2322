''' <summary>
''' Loads the current company's business group rows into a grid, lets the user add, edit or delete
''' rows there, and saves all pending changes through the table adapter before closing. The Ctrl key
''' shortcuts call the same button handlers, so both paths share one save sequence.
''' </summary>
Public Class frmBusiness_Group

    Private Sub frmBusiness_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        Me.TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(Me.GridView1, 100)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(Me.GridView1, 100)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Deleted rows are only removed from the bound table here; the database changes when the
        ' save handler calls Update.
        Me.GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' Validate and EndEdit commit a cell still being edited, so Update sees it; Close runs
            ' only if Update succeeds.
            Me.Validate()
            Me.TblBusinessGroupBindingSource.EndEdit()
            Me.TblBusinessGroupTableAdapter.Update(Me.DrateNex_OfficeDataSet.tblBusinessGroup)
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub frmBusiness_Group_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not Me.GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Errors from a shortcut are appended to a log file under the startup folder instead
            ' of being shown.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Business Group MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
