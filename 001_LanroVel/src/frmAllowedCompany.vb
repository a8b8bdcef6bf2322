' Lets the user grant a login access to companies, stored as rows of a user-to-company table. Load
' fills the three tables, styles both grids and selects the first lookup entry, which filters the
' second grid to that user. The add button joins the chosen user to the company focused in the
' first grid, saves at once and reloads. Deletes stay local until the save button pushes pending
' changes and closes.
Imports DevExpress.Utils

Public Class frmAllowedCompany
 

    Private Sub frmAllowedCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AllowUserForCompanyTableAdapter.Fill(DatasetExtra.AllowUserForCompany)
        LoginTableAdapter.Fill(DrateNex_OfficeDataSet.Login)
        CompanyTableAdapter.Fill(DrateNex_OfficeDataSet.Company)
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        GridView1.OptionsView.ShowColumnHeaders = False
        GridView1.OptionsFind.AlwaysVisible = False


        GridMajorProperty(GridView2, True, GridDesign.Simple, True)
        GridView2.OptionsFind.AlwaysVisible = False

        GridView1.OptionsView.ShowGroupPanel = False
        GridView2.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

        ' Setting ItemIndex raises EditValueChanged, so GridView2 opens filtered to the first user
        ' instead of showing every row.
        LookUpEdit1.ItemIndex = 0
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If LookUpEdit1.EditValue Is Nothing OrElse IsDBNull(LookUpEdit1.EditValue) Then
            ' With no user chosen, only rows whose UserName is null are shown.
            GridView2.ActiveFilterString = "[UserName] Is Null"
        Else
            ' The value is concatenated into the filter, so a value of 5 gives "[UserName]=5".
            GridView2.ActiveFilterString = "[UserName]=" & LookUpEdit1.EditValue.ToString
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The filter and read-only mode are lifted first so AddNewRow can create and focus the new
        ' row.
        GridView2.ActiveFilterString = ""
        GridView2.OptionsBehavior.Editable = True
        GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
        Dim newRow As DataRow = Nothing
        Try
            GridView2.AddNewRow()
            GridView2.SetFocusedRowCellValue(colUserName, LookUpEdit1.EditValue)
            GridView2.SetFocusedRowCellValue(colCompany, GridView1.GetFocusedRowCellValue(colid))
            newRow = GridView2.GetFocusedDataRow()
            Validate()
            AllowUserForCompanyBindingSource.EndEdit()
            AllowUserForCompanyTableAdapter.Update(DatasetExtra.AllowUserForCompany)
            ' Reloads the table from the database after the insert.
            AllowUserForCompanyTableAdapter.Fill(DatasetExtra.AllowUserForCompany)
        Catch ex As Exception
            ' On failure, a row still in the Added state is discarded; otherwise the pending
            ' binding edit is cancelled.
            If newRow IsNot Nothing AndAlso newRow.RowState = DataRowState.Added Then
                newRow.RejectChanges()
            Else
                AllowUserForCompanyBindingSource.CancelEdit()
            End If
            ErrorMessage(ex)
        Finally
            GridView2.OptionsBehavior.Editable = False
            ' Reapplies the per-user filter that was cleared above.
            LookUpEdit1_EditValueChanged(Nothing, Nothing)
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
            ' Rows are only marked deleted; nothing reaches the database until SimpleButton3
            ' saves.
            GridView2.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Validate()
            AllowUserForCompanyBindingSource.EndEdit()
            AllowUserForCompanyTableAdapter.Update(DatasetExtra.AllowUserForCompany)
        ' Close runs only if the update succeeded.
        Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub frmAllowedCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+X closes, Ctrl+S saves and closes, Ctrl+D deletes the selected rows.
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton2_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Errors here go to log.txt in the Setting folder instead of a message.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "CategoryLIst MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
