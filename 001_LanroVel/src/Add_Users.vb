Imports DevExpress.XtraEditors
Public Class Add_Users

    Private Sub Add_Users_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads every Login record into the dataset before the grid is styled, so the grid opens
        ' already filled from the database.
        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        GridView1.OptionsFind.AlwaysVisible = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Blocks deleting when the focused row's RoleMode is exactly "Admin", and this check is
        ' case-sensitive; an empty or null RoleMode becomes an empty string and is allowed through
        ' to deletion.
        If Convert.ToString(GridView1.GetFocusedRowCellValue(Me.colRoleMode)) = "Admin" Then
            Msg("You can't delete admin priviladge")
        Else
            GridView1.DeleteSelectedRows()
        End If

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each deleted grid row is written back at once: Validate and EndEdit commit any pending edit
    ''' to the binding source, then Update sends the Login table's changes to the database.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Validate()
            LoginBindingSource.EndEdit()
            LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            ' Failures are reported and not rethrown, so the dataset changes stay pending in
            ' memory.
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors RowDeleted so edits and new rows are saved as soon as the grid finishes the row.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            Validate()
            LoginBindingSource.EndEdit()
            LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Function GridView1_ValidatingValueRequired() As Boolean
    End Function

    Private Sub gridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender
            ' Inside the edit form the column comes from the event arguments; otherwise the next
            ' line falls back to the focused column.
            Dim column As DevExpress.XtraGrid.Columns.GridColumn = If(TypeOf e Is DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs, DirectCast(e, DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs).Column, Nothing)

            column = If(column, view.FocusedColumn)

            Dim field_name As String = GridView1.FocusedColumn.FieldName

            '------------------validation start-------------------------------------
            If field_name = "UserName" Then

                Dim rHandle As Integer
                Dim idx As Integer = 0
                rHandle = GridView1.GetVisibleRowHandle(idx)
                ' Walks visible row indexes until no handle is returned, so rows hidden by a
                ' filter are never compared.
                Do While (rHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle)
                    Dim myVal As String = Convert.ToString(GridView1.GetRowCellValue(rHandle, "UserName"))
                    If rHandle <> GridView1.FocusedRowHandle AndAlso myVal.ToUpper = Convert.ToString(e.Value).ToUpper Then
                        e.Valid = False
                        e.ErrorText = "Duplicated value"
                        Exit Do
                    End If
                    idx = GridView1.GetNextVisibleRow(idx)
                    rHandle = GridView1.GetVisibleRowHandle(idx)
                Loop


            End If
            '------------------validation end-------------------------------------
        Catch ex As Exception
            ' An exception here leaves e.Valid untouched, so the edited value is still accepted.
            XtraMessageBox.Show(ex.ToString(), "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try

    End Sub

End Class
