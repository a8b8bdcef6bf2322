''' <summary>
''' Edits the HSN code table in a grid. Load fills the table; the add, edit and delete buttons
''' change only the in-memory rows; Save writes every pending change back through the table adapter
''' and then closes. The Ctrl shortcuts call the same button handlers.
''' </summary>
Public Class HSN_Code

    Private Sub HSN_Code_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
        Call GridMajorProperty(GridView1, True, GridDesign.Simple, False)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Me.Validate()
            Me.HSNBindingSource.EndEdit()
            Me.HSNTableAdapter.Update(Me.DrateNex_OfficeDataSet.HSN)
            ' Close runs only after Update succeeds. On failure the error is shown and the form
            ' stays open with its edits.
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Rows are only marked deleted; the database changes on Save.
        GridView1.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Each Ctrl shortcut calls a button handler with Nothing for sender and e, so those handlers
    ''' must not read either.
    ''' </summary>
    Private Sub HSN_Code_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control And e.KeyCode = Keys.S Then
            SimpleButton4_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.X Then
            Me.Close()
        ElseIf e.Control And e.KeyCode = Keys.A Then
            SimpleButton1_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.E Then
            SimpleButton2_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.D Then
            SimpleButton3_Click(Nothing, Nothing)
        End If
    End Sub
End Class
