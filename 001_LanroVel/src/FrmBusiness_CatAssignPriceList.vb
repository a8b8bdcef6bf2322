' Links a business category to a price list category and shows the existing links in a grid. On
' save, both lookups must hold positive values, and a category that already has any link is
' refused. Otherwise a new row is written through the LINQ to SQL data context, then the grid's
' table is refilled and the lookups are reset. Deleting in the grid takes the other path: rows are
' removed from the typed dataset and pushed back through the table adapter. Exceptions in most
' handlers are appended to a log file under the startup folder instead of being shown.
Imports System.IO
Imports DevExpress.XtraEditors

Public Class FrmBusiness_CatAssignPriceList

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim db As DataClasses1DataContext
        Dim ExistingPriceList As Business_CategoryWisePriceList
        Dim NewPriceList As Business_CategoryWisePriceList
        Try
            ' ClearAll sets both lookups to -1, and an empty EditValue converts to 0, so the save
            ' is stopped unless both lookups have a real pick.
            If (Convert.ToInt32(LookUpEdit1.EditValue) <= 0) Or (Convert.ToInt32(LookUpEdit2.EditValue) <= 0) Then
                MessageBox.Show("Please Select Category or Price List", "Warring", MessageBoxButtons.OK)
                Exit Sub
            End If
            db = New DataClasses1DataContext
            NewPriceList = New Business_CategoryWisePriceList
            ' Takes the newest row for the chosen business category. Any match at all blocks the
            ' save, whichever price list it points to, so each category keeps one link.
            ExistingPriceList = (From i In db.Business_CategoryWisePriceLists Where i.Business_CategoryID = Val(LookUpEdit1.EditValue)).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

            If ExistingPriceList Is Nothing Then
                With NewPriceList
                    ' Stamps the row with the current company, user and counter held in shared
                    ' globals.
                    .Company_ID = _CompanyCode
                    .User_ID = _UserName
                    .Counter_Name = GblCounterName
                    .Business_CategoryID = Convert.ToInt32(LookUpEdit1.EditValue)
                    ' Keeps each lookup's display text next to its ID, so the grid can show names
                    ' without a join.
                    .Business_CatName = LookUpEdit1.Text
                    .PriceList_CategoryID = Convert.ToInt32(LookUpEdit2.EditValue)
                    .PriceList_CatName = LookUpEdit2.Text
                End With
                db.Business_CategoryWisePriceLists.InsertOnSubmit(NewPriceList)
                db.SubmitChanges()
                ' The grid is bound to the typed dataset, not to the data context, so it must be
                ' refilled to show the new row. The fill is filtered by company code.
                Me.Business_CategoryWisePriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_CategoryWisePriceList, _CompanyCode)
                ClearAll()
            Else
                MessageBox.Show("Already Add This Price List", "Warring", MessageBoxButtons.OK)
                Exit Sub
            End If
        Catch ex As Exception
            ' Failures are only logged, with a label naming this handler, and the user sees no
            ' message.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + " Business Assing Price List Save" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Public Sub ClearAll()
        Try
            ' Using -1 puts each lookup back into the state the save check rejects.
            LookUpEdit1.EditValue = -1
            LookUpEdit2.EditValue = -1
            LookUpEdit1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmBusiness_CatAssingPriceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Fills both lookup sources and the grid's table, each filtered by the current company
            ' code.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
            Me.TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
            Me.Business_CategoryWisePriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_CategoryWisePriceList, _CompanyCode)

            LookUpEdit1.Focus()
            LookUpEdit1.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + " Business Assing Price List Load " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub RepDelete_DoubleClick(sender As Object, e As EventArgs) Handles RepDelete.DoubleClick
        Try
            If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' Removes the row only from the bound dataset. The database is not changed until
                ' Update runs below.
                GridView1.DeleteSelectedRows()
                Validate()
                ' Validate and EndEdit commit any pending edit in the binding source first, so
                ' Update sees the deletion and sends it to the database.
                Business_CategoryWisePriceListBindingSource.EndEdit()
                Business_CategoryWisePriceListTableAdapter.Update(DrateNex_OfficeDataSet.Business_CategoryWisePriceList)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + " Business Assing Price List DoubleClick " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + " Business Assing Price List Close " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ClearAll()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmBusiness_CatAssingPriceList_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                ' Calls the save handler directly with no sender or args; it reads only the
                ' lookups, so it behaves like a button press.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.R Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Business Cat Assign Price List MyBase.KeyDown " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmBusiness_CatAssignPriceList_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Sets focus again once the form is visible, after the same call made during Load.
        LookUpEdit1.Focus()
    End Sub

End Class
