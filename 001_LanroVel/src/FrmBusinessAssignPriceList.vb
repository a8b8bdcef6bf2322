' Links a business to a price-list category and shows the existing links in a grid. On load, the
' lookup sources and the grid table are filled for the current company code. Saving checks for an
' existing row through a LINQ to SQL data context, inserts the new row through that context, and
' then refills the grid's dataset table. Deleting removes the row from the grid-bound table and
' pushes the change back through the table adapter. Keyboard shortcuts call the same save and
' clear handlers, and errors are appended to a log file under the startup folder.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class FrmBusinessAssignPriceList

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' Both lookups must hold positive IDs. ClearAll sets them to -1, so a cleared form
            ' stops here with the selection warning.
            If Convert.ToInt32(LookUpEdit1.EditValue) > 0 And Convert.ToInt32(LookUpEdit2.EditValue) > 0 Then
                Dim ServerConnection As DataClasses1DataContext = New DataClasses1DataContext
                Dim NewBusiness_PriceList As Business_PriceList = New Business_PriceList
                ' The duplicate check filters on the business only, not the category, so a
                ' business that already has any price-list row is refused, whatever category is
                ' now chosen.
                Dim ExistingPriceList = (From i In ServerConnection.Business_PriceLists Where i.Business_ID = Val(LookUpEdit1.EditValue) Order By i.ID Descending Select i).FirstOrDefault
                If ExistingPriceList Is Nothing Then
                    With NewBusiness_PriceList
                        .Company_ID = _CompanyCode
                        .User_ID = _UserName
                        .Counter_Name = GblCounterName
                        .Business_ID = Convert.ToInt32(LookUpEdit1.EditValue)
                        .Business_Name = LookUpEdit1.Text
                        .PriceList_CategoryID = Convert.ToInt32(LookUpEdit2.EditValue)
                        .PriceList_CatName = LookUpEdit2.Text
                    End With

                    ServerConnection.Business_PriceLists.InsertOnSubmit(NewBusiness_PriceList)
                    ServerConnection.SubmitChanges()
                    ' The insert went through a separate data context, so the dataset behind the
                    ' grid has to be refilled before it shows the new row.
                    Me.Business_PriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_PriceList, _CompanyCode)
                    ClearAll()
                Else
                    MessageBox.Show("Already Add This Price List", "Warring", MessageBoxButtons.OK)
                End If

            Else
                MessageBox.Show("Please Select Category or Price List", "Warring", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show("Price List could not be saved." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Appends a labelled entry with the exception text to the shared log file after the
            ' user has seen the message.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Price List Save" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Sub ClearAll()
        Try
            ' -1 stands for no selection and fails the > 0 test in the save handler.
            LookUpEdit1.EditValue = -1
            LookUpEdit2.EditValue = -1
            LookUpEdit1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmBusiness_CatAssingPriceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Fills both lookup sources and the grid table, each filtered by the same company
            ' code, before focus moves to the business lookup.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.Business_PriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_PriceList, _CompanyCode)
            LookUpEdit1.Focus()
            LookUpEdit1.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Price List Load " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RepDelete_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepDelete.DoubleClick
        Try
            ' Order matters here: the selected row is deleted from the bound table, EndEdit
            ' commits any pending edit, and only then does Update send the deletion to the
            ' database.
            If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.GridView1.DeleteSelectedRows()
                Me.Validate()
                Me.Business_PriceListBindingSource.EndEdit()
                Me.Business_PriceListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_PriceList)
            End If

        Catch ex As Exception
            ' If the update fails, RejectChanges puts the deleted row back, so the grid again
            ' matches the database.
            Me.DrateNex_OfficeDataSet.Business_PriceList.RejectChanges()
            XtraMessageBox.Show("Record could not be deleted." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Price List DoubleClick " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Price List Close " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try
            ClearAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmBusiness_AssingPriceList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+S saves, Ctrl+X closes and Ctrl+R clears. The button handlers are called with
            ' Nothing because they do not use their arguments.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.R Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Business Cat Assign Price List MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub FrmBusinessAssignPriceList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set again once the form is visible, because the focus call in Load runs before
        ' the form is displayed.
        LookUpEdit1.Focus()
    End Sub
End Class
