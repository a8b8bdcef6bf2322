' Code-behind for a sale-invoice form. When an item is picked in the grid lookup, its tax,
' discount and price fields are copied into the focused row, the row is committed and a new row is
' started. The grid is kept free of "No Item" rows and has number and date formats applied. A due
' date is worked out from a start date plus a count of days, months or years. The two deletion
' routines post reversing entries: one adds each line's quantity back to the inventory ledger, and
' the other adds the invoice total as a credit to the customer's balance ledger.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars


Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when the form's validation passes; otherwise the editor is closed and a message is
    ''' shown. Each value is read from the lookup's selected item and written into the focused row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        If DxValidationProvider1.Validate Then
            Dim discountText As String
            Dim cessRate As Double

            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            ' COLTO TYPE PLS SHOW EXPIRE DATE 
            Try

                ' A missing or unparsable expiry date throws and is ignored by the empty Catch, so
                ' only a readable, past date raises the warning.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try
            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Quantity always starts at 1, and the tax-inclusive rate below depends on that.
            SetRowValue(GridView1, colQuantity, 1)
            discountText = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            ' An empty discount from the item becomes 0 so the rate arithmetic below never works
            ' on an empty value.
            If discountText = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If
            Try


                ' Any failure inside this Try, from reading the flag or from the arithmetic, drops
                ' to the Catch, which uses the plain selling price.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then


                    Dim rateText As String

                    Dim rateWithoutTax As Double = 0.0
                    Dim rate As Double = 0.0

                    ' Removes IGST from the discounted price. Selling price 118, discount 10, IGST
                    ' 18 gives (118-10)/1.18 = 91.525...
                    rateWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                    ' Adds back discount times quantity. From the example above, 10*1 + 91.525
                    ' rounds to 101.53, which is stored as the row rate.
                    rate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + rateWithoutTax), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    rateText = rate.ToString
                    alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But " + "now it is " + rateText)
                    ' Jumps past the plain selling-price assignment so the computed rate is not
                    ' overwritten.
                    GoTo h

                End If

                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

            Catch exg As Exception

                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try

h:
            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' A visible IGST column selects interstate tax, where IGST is copied and CGST/SGST are
            ' zeroed. Otherwise IGST is zeroed and CGST and SGST are copied.
            If colIGST.Visible = True Then
                Dim igstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                If igstRate = "0.00" Then
                    SetRowValue(GridView1, colIGST, 0.0)
                Else

                    SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                End If
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)

            Else

                SetRowValue(GridView1, colIGST, 0)

                Dim cgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                If cgstRate = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If

                Dim sgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                If sgstRate = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If
            End If
            ' CESS is copied in both tax cases.
            cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))

            If cessRate = "0.00" Then

                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))

            End If

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            ' Moves the editor to the third visible column and then back to the first. The row is
            ' then committed and a blank row is added so the next item can be picked straight
            ' away.
            GridView1.FocusedColumn = GridView1.VisibleColumns.Item(2)
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns.Item(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
        End If
    End Sub


    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel1.Click

    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Walks from the last row to the first so each deletion does not shift rows not yet
        ' visited.
        For i = GridView1.RowCount - 1 To 0 Step -1

            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next




        ' Runs on every row-count change. Date columns get a long day-name format, and Double
        ' columns get two decimals and a Sum footer.
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            If c.ColumnType.ToString = "System.DateTime" Then
                c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                c.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If c.ColumnType.ToString = "System.Double" Then
                c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                c.DisplayFormat.FormatString = " {0:n2}"
                c.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                c.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next


    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens the new-business form, then refills the business table for the current company
        ' code so the lookup can show the result.
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern for items: opens the new-item form, then reloads the item table.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub

    Private Sub WindowsUIButtonPanel3_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel3.ButtonClick

    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the spin count. The combo index picks days (0), months (1)
    ''' or years (2), and any other index leaves DateEdit2 as it is. AddMonths clamps to month end,
    ''' so a day-31 start plus one month lands on the shorter month's last day.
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
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the flyout. It focuses the count field and recomputes the
        ' date at once.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then

            ' Overwrites TextEdit3 with TextEdit4's text.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub BarEditItem1_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
    ''' <summary>
    ''' Appends one record per data row to iDeletedDictionary, then posts a return for each record
    ''' it holds.
    ''' </summary>
    Public Sub deletinginventoryoperation()

        '=======================================DELETED ARRAY POPULATION=============================================================

        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim deletedRow As New DeletedList
            ' The item column's value is the item ID chosen in the lookup.
            deletedRow.ItemID = CInt(GridView1.GetRowCellValue(i, colItem))

            deletedRow.ItemQuantity = CInt(GridView1.GetRowCellValue(i, colQuantity))

            iDeletedDictionary.Add(deletedRow)

        Next

        Dim db As New NewsDBMLDataContext

        For Each deletedItem In iDeletedDictionary
            Dim itemid As Integer
            Dim quantity As Integer

            itemid = deletedItem.ItemID
            quantity = deletedItem.ItemQuantity

            Dim lastEntry As New tblinventoryledger

            ' The latest ledger row for the item, by highest id, carries the current available
            ' stock.
            lastEntry = (From i In db.tblinventoryledgers
                   Where i.Item = Val(itemid)
                   Order By i.id Descending
                   Select i).FirstOrDefault

            Dim LastAvailable As Nullable(Of Integer)


            ' An item with no earlier ledger row gets no return entry.
            If Not lastEntry Is Nothing Then

                LastAvailable = lastEntry.Available

                Dim entry As New tblinventoryledger


                With entry
                    .Date = RTime()
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemid)
                    ' The new balance is the last balance plus the returned quantity, for example
                    ' 7 available + 2 returned = 9.
                    .Available = CInt(LastAvailable) + quantity
                    .Type = "Sale Item Return"
                    .Note = "<color=red>" + quantity.ToString + " Return (Delete Sale Invoice)"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName

                End With

                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Submits once per item, so entries already saved stay saved if a later item
                ' fails.
                db.SubmitChanges()

            End If


        Next

    End Sub

    Public Sub deletingoperatin(totalamount As Double)

    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TextEdit2.Focus()

        ' Validating on show marks empty required fields straight away.
        DxValidationProvider1.Validate()


        ' Keeps the invoice total as it was when the form was shown.
        OldValue = GetTotal(colTotalAmt_)

    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Places the two revealed columns at visible positions 4 and 5.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

    End Sub
    ''' <summary>
    ''' Credits the customer's balance with the grid's total amount. The customer is the one in
    ''' TextEdit2, within the current company.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        '==============================================================CUSTOMER OPERATIONS===============================================
        Dim db As New DataClasses1DataContext

        Dim lastBalance As Business_Balance_Ledger

        lastBalance = (From i In db.Business_Balance_Ledgers
                         Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode
                         Order By i.id Descending
                         Select i).FirstOrDefault

        ' With no earlier balance row there is no closing balance to build on, so nothing is
        ' posted.
        If lastBalance Is Nothing Then
            Return
        End If

        Dim entry As New Business_Balance_Ledger



        With entry
            .Date = DateEdit1.DateTime
            .Type = "Sale Invoice Deleted"
            .Note = GetTotal(colTotalAmt_).ToString + " Credit added via deleted invoice"
            .Credit = GetTotal(colTotalAmt_)
            .Doc_No = TextEdit1.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)
            ' The running balance grows by the invoice total, for example a closing balance of 500
            ' plus a total of 120 gives 620.
            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + GetTotal(colTotalAmt_)


        End With


        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()

    End Sub
End Class
