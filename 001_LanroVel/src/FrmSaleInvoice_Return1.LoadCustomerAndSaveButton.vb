' Handles the customer, save and grid-commit side of the sale return invoice form, plus two
' routines that write reversing ledger rows when an invoice is deleted. Picking a customer in
' TextEdit2 fills in address, role and GST data, switches between IGST and CGST/SGST columns by
' comparing the customer's state with the company's, and shows the customer's latest closing
' balance. The grid handlers recalculate and commit the focused line whenever the row, the column
' or grid focus changes. The toolbar buttons force that commit by moving the focused column before
' they act. Both ledger routines read the newest row (highest id) as the current state and add one
' new row on top of it.
Imports System.Data.Linq
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub deletinginventoryoperation()

        'Stock Mainaining on Deletion

        Dim quantity As Integer



        'For Fetching all Deleted Item's Purchase Details   Started
        Dim i As Integer

        ' Copies each grid line's item and quantity into iDeletedDictionary; the second loop below
        ' works from that collection, not from the grid.
        For i = 0 To GridView1.DataRowCount - 1

            Dim deletedRow As New DeletedList

            deletedRow.ItemID = GridView1.GetRowCellValue(i, colItem)
            deletedRow.ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)


            iDeletedDictionary.Add(deletedRow)


        Next

        'For Fetching all Deleted Item's Purchase Details    End

        Dim db As New NewsDBMLDataContext

        'For Next (2nd)

        For Each deletedItem In iDeletedDictionary

            Dim itemid As Integer = deletedItem.ItemID
            quantity = deletedItem.ItemQuantity

            ' The row with the highest id is taken as the item's current stock; an item with no
            ' ledger row yet gets no return row written.
            Dim lastEntry = (From j In db.tblinventoryledgers Where j.Item = Val(itemid) Order By j.id Descending).FirstOrDefault
            ''You Are Finding Last Available Item

            If lastEntry Is Nothing Then
            Else
                Dim LastAvailable As Integer? = lastEntry.Available

                Dim entry As New tblinventoryledger

                With entry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemid)
                    ' A null Available is read as 0 here. Example: last Available 10 and a
                    ' returned quantity of 3 gives a new row with 7.
                    .Available = Convert.ToInt32(LastAvailable) - quantity
                    .Type = "Sale Item Return"
                    .Note = "<color=red>" & quantity.ToString & " Return (Delete Sale Invoice)"
                    .Counter_Name = GlobalModule.GblCounterName
                    .User_ID = GlobalModule._UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Each item is submitted on its own. A later row for the same item then reads the
                ' row just written, so repeated items add up (10-3-2 gives 5, not 8).
                db.SubmitChanges()

            End If

        Next
    End Sub
    Sub deletingoperatin(totalamount As Double)

    End Sub
    Sub change()



        ' Index 0, 1 and 2 add SpinEdit1's value as days, months or years to DateEdit1; any other
        ' index leaves DateEdit2 unchanged. Example: 31 January with index 1 and value 1 gives the
        ' last day of February, since AddMonths clamps to the month's length.
        Select Case ComboBoxEdit1.SelectedIndex

            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Adds a credit row equal to the grid's colTotalAmt_ total to the customer's balance ledger
    ''' for the current company; nothing is written when the customer has no earlier row.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim db As New DataClasses1DataContext
        Dim lastBalance = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending).FirstOrDefault
        If lastBalance Is Nothing Then Exit Sub

        Dim entry As New Business_Balance_Ledger

        With entry
            .Date = DateEdit1.DateTime
            .Type = "Sale Invoice Deleted"
            .Note = GetTotal(colTotalAmt_).ToString & " Credit added via deleted invoice"
            .Credit = GetTotal(colTotalAmt_)
            .Doc_No = TextEdit1.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)
            ' The new closing balance is the last closing balance plus the total: a last closing
            ' of 500 and an invoice total of 120 give 620.
            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + GetTotal(colTotalAmt_)

        End With
        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()
    End Sub




    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Computed columns are greyed and get a header image; each caption is the field name with
        ' every "_" turned into ".".
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next
        ' Leave is wired here rather than by Handles, and it routes to the row-leave handler, so a
        ' line edited just before focus moves off the grid is still committed.
        AddHandler Me.GridControl1.Leave, AddressOf GridControl1_Leave

        ' The search popup lists items grouped by Type with groups expanded; the Item column is
        ' added but hidden, so it stays available as a field without being shown.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"

        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

    End Sub

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' Layout items 7 and 8 are shown only for the "TSC" choice and hidden for any other value.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        ' Role and GST Tin are kept in the buttons' Tag so their click handlers can show them;
        ' each button is enabled only when its value is not empty.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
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

        ' A customer in the company's state shows CGST and SGST and hides IGST; any other state
        ' does the reverse. The alert is skipped when the customer box is empty, such as after it
        ' is cleared.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text = "" Then
            Else
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If

        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False

            If TextEdit2.Text = "" Then
            Else
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If

        End If

        ' Copies the customer's GST Tin and Role into the current return record through its
        ' binding source.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Role", LookUpColumn(sender, "Role"))


        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If


        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext
            ' The latest ledger row for this customer and company gives the balance shown; with no
            ' row the label reads 0.00.
            Dim lastBalance = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending).FirstOrDefault
            If lastBalance Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(lastBalance.Closing_Balance)
            End If
        End If

        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            ' The button panel is enabled only once a customer is chosen.
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Moving focus to the second visible column and back fires FocusedColumnChanged twice,
        ' which recalculates and commits the line being edited before validation runs; the grid
        ' needs at least two visible columns for this.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If Me.DxValidationProvider1.Validate() Then
            WaitStart()
            ' In edit mode the inventory for the edit is saved first, then Linq_Management_ForNew
            ' and Save run in that order, all inside the wait indicator.
            If formMode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            End If
            Linq_Management_ForNew()
            Save("")
            WaitStop()
        End If

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        ' Shows the customer's Role, stored in the Tag when the customer was picked.
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        ' Shows the customer's GST Tin, stored in the Tag when the customer was picked.
        Msg(BarButtonItem2.Tag)
    End Sub

    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        ' Recalculates the line, refits the column widths and then commits the row to its data
        ' source, so values computed for the line are saved with it.
        LeaveOrEditvalueEvent()
        Me.GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()

    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        Me.GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()


    End Sub


    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' e is passed as Nothing; this works because the row-leave handler never reads it.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
