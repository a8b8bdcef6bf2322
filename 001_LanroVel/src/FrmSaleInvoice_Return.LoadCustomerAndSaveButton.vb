' Handles the sale-return form: it sets up the line grid and the item lookup, reacts to customer
' selection, and saves or deletes return lines. Choosing a customer fills the addresses and the
' Role and GST Tin buttons, picks the IGST or the CGST/SGST columns by state, and shows the
' customer's last closing balance. Saving validates, then updates inventory, then runs
' Linq_Management_ForNew and save(""). Leaving a row, moving the focused column and leaving the
' grid all run LeaveOrEditvalueEvent and commit the row. Deleted lines are collected in
' iDeletedDictionary, which deletinginventoryoperation later extends with the remaining lines.
Imports System.Text
Imports System.Linq
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every remaining grid line is added to iDeletedDictionary, on top of lines removed earlier
    ''' with the delete button. Each entry then takes its quantity out of stock.
    ''' </summary>
    Sub deletinginventoryoperation()
        ' The loop index is used as the row handle. Lines here are added whether or not they carry
        ' an invoice code, unlike the delete button, which records only lines that have one.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim deletedRow As New DeletedList
            deletedRow.ItemID = GridView1.GetRowCellValue(i, colItem)
            deletedRow.ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)
            iDeletedDictionary.Add(deletedRow)
        Next

        Dim db As New NewsDBMLDataContext
        ' An item that has no ledger row yet is skipped, so its quantity is never taken out.
        For Each deletedItem As DeletedList In iDeletedDictionary
            Dim itemid As Integer = deletedItem.ItemID
            Dim quantity As Integer = deletedItem.ItemQuantity

            ' The newest ledger row for the item, by highest id, holds the running stock. The new
            ' row carries that figure minus the returned quantity, so 10 available and 3 returned
            ' gives 7.
            Dim lastEntry = (From i As tblinventoryledger In db.tblinventoryledgers
                                       Where i.Item = Val(itemid)
                                       Order By i.id Descending
                                       Select i).FirstOrDefault()

            If lastEntry IsNot Nothing Then

                Dim LastAvailable = lastEntry.Available


                ' Convert.ToInt32 turns a missing Available into 0, so returning 3 of such an item
                ' writes -3.
                Dim entry As New tblinventoryledger With _
                               {
                                .Date = Now,
                                .Doc_No = TextEdit1.Text,
                                .Item = Val(itemid),
                                .Available = Convert.ToInt32(LastAvailable) - quantity,
                                .Type = "Sale Item Return",
                                .Note = "<color=red>" + quantity.ToString + " Return (Delete Sale Invoice)",
                                .Counter_Name = GblCounterName,
                                .User_ID = _UserName
    }
                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Submitting inside the loop lets a second line for the same item read the row
                ' just written. Two lines of 3 and 2 on stock 10 give 7, then 5. A failure
                ' partway leaves the earlier rows committed.
                db.SubmitChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1 units: index 0 is days, 1 is months, 2 is years.
    ''' Any other index, such as -1 with nothing chosen, leaves DateEdit2 unchanged. The spin text
    ''' is converted implicitly, so 10 days after the 1st gives the 11th. A month added to the 31st
    ''' lands on the last day of a shorter month.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select

    End Sub

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These columns hold computed values, so they are greyed. Each caption comes from the
        ' field name with underscores turned to dots, so "CGSTAmt_" shows as "CGSTAmt.".
        For Each col In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next

        ' Leave is wired here rather than with Handles, so the grid commits its focused line only
        ' after the form has loaded.
        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave

        ' Item stays hidden but is still a field of the popup view, so GetFromSearchLookup can
        ' read it from the focused row.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"
        ' Groups the lookup by Type, and AutoExpandAllGroups opens every group so items can be
        ' seen without expanding.
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' Only "TSC" shows the two layout items; every other value hides them.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        ' Both address boxes get the same Address value of the chosen customer.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' A button is enabled only when its tag holds a non-empty value, so a customer without a
        ' Role or GST Tin leaves that button disabled.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If

        ' A customer in the company's own state gets CGST and SGST columns; any other state gets
        ' IGST. The alert shows only once a customer is chosen.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If

        End If

        ' Writes GST Tin and Role into the current invoice row through the binding source, so they
        ' are saved with the invoice.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext
            ' The newest ledger row by highest id for this customer and company holds the balance;
            ' with none, "0.00" is shown.
            Dim lastBalance = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers
                                            Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode
                                            Order By i.id Descending
                                            Select i).FirstOrDefault

            If lastBalance Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                ' The double is assigned to Text with default formatting, so 1500.50 shows as
                ' "1500.5", not two fixed decimals.
                LblPayment.Text = Convert.ToDouble(lastBalance.Closing_Balance)
            End If
        End If


        ' The add/delete panel works only once a customer is chosen; SelectAll runs either way.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus to column 1 and back to 0 raises FocusedColumnChanged, which recalculates
        ' and commits the current line before validation. At least two visible columns are needed
        ' for this.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        ' When validation fails, nothing is written. Otherwise inventory goes first: the edit-time
        ' routine in EditRow mode, the new-invoice routine in any other mode.
        If DxValidationProvider1.Validate Then
            WaitStart()
            If formMode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        ' Focus moves as when saving, so the line is committed before the message shows this
        ' button's tag.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)


        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        ' Same commit step as the Role button; the message shows the GST Tin held in the tag.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)


        Msg(BarButtonItem2.Tag)
    End Sub

    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        ' LeaveOrEditvalueEvent runs first so that UpdateCurrentRow commits the recalculated
        ' values.
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" tag adds a line and opens the editor in the first visible column; any other
        ' tag deletes.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim invoiceId As Integer
            ' An empty invoice code becomes 0, and such a line is not recorded, so lines never
            ' saved to an invoice add nothing to iDeletedDictionary.
            If Convert.ToString(GridView1.GetFocusedRowCellValue(colInvoiceCode)) = "" Then
                invoiceId = 0
            Else
                invoiceId = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If

            Dim deletedRow As New DeletedList
            deletedRow.ItemID = GridView1.GetFocusedRowCellValue(colItem)
            deletedRow.ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity)
            deletedRow.InvoicrID = invoiceId

            If deletedRow.InvoicrID <> 0 Then
                iDeletedDictionary.Add(deletedRow)
            End If

            ' The entry recorded above comes from the focused row, while DeleteSelectedRows
            ' removes every selected row.
            GridView1.DeleteSelectedRows()
        End If
    End Sub


    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As RowCellClickEventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)

    End Sub
    ''' <summary>
    ''' Reads a field from the focused row of a search lookup's popup view. s is late-bound, so it
    ''' must expose Properties.View, and the value comes back as Object.
    ''' </summary>
    Function GetFromSearchLookup(s As Object, col As String)
        Dim view As GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function


    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
