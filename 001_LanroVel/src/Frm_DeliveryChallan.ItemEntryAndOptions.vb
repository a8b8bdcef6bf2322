' Fills and maintains the item grid of a delivery challan form, along with a few form-level
' helpers. Picking an item in the grid's search lookup copies its type, HSN/SAC, discount, rate,
' description and tax rates into the focused row, commits it and opens a new row. When the item's
' Sell Include Tax flag is set, the rate is turned into a pre-tax figure. A separate button works
' the other way: it takes a tax-inclusive total typed into TextEdit7 and derives the taxable
' value, rate, discount and tax amounts for the focused row. Row-count changes remove 'No Item'
' rows and reapply number and date formats, while the spin, combo and date editors keep DateEdit2
' at DateEdit1 plus a chosen number of days, months or years.
Imports System.Data.SqlClient
Imports LanroVel.GlobalModule
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpellChecker
Imports System.Math
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs when an item is picked in the grid's lookup editor. Every value is read from the picked
    ''' lookup row through GetFromSearchLookup and written to the focused grid row through
    ''' SetRowValue. The order matters, because quantity and discount are written first and the rate
    ''' calculation reads them back from the row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged

        If DxValidationProvider1.Validate = True Then

            Dim cess As Double
            Dim discount As String
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)

            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                ' An item at or past its ExpireDate only gets a warning. Any failure converting
                ' the date is swallowed, so a missing or unreadable date never stops the item from
                ' being filled.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then

                    GlobalModule.Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try


            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Quantity starts at 1 for every picked item, and the rate formula below relies on
            ' that value.
            SetRowValue(GridView1, colQuantity, 1)

            ' Convert.ToString turns both Nothing and DBNull into an empty string, so an item
            ' without a discount gets 0 instead of a null cell.
            discount = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            If discount = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If


            Try
                ' If the flag cannot be compared with True, or any conversion inside fails, the
                ' catch falls back to the plain selling price.
                If ((GetFromSearchLookup(sender, "Sell Include Tax")) = True) Then
                    Dim rateText As String
                    Dim calculatedRate As Double = 0
                    Dim priceWithoutTax As Double = 0
                    ' For a tax-inclusive price the tax is taken back out as (Selling Price −
                    ' discount) / (1 + IGST/100), and then the discount times quantity is added
                    ' back. Example: price 118, discount 10 and IGST 18 give 108 / 1.18 =
                    ' 91.525..., plus 10 × 1 = 101.525, rounded to 101.53. The IGST rate is used
                    ' here whichever tax columns are visible.
                    priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    calculatedRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + priceWithoutTax), 2)
                    SetRowValue(GridView1, col1rate, calculatedRate)
                    rateText = calculatedRate.ToString
                    GlobalModule.alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + rateText)

                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If

            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' Whether the IGST column is visible decides the tax split. Either IGST is copied and
            ' CGST and SGST are zeroed, or IGST is zeroed and CGST and SGST are copied.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)

            Else
                SetRowValue(GridView1, colIGST, 0)
                Dim cgst As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                ' The Double is compared with a string, which Visual Basic converts to the number
                ' 0. A zero rate is therefore stored as a literal 0 rather than the lookup's own
                ' value.
                If cgst = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If
                Dim sgst As Double = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                If sgst = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If

            End If


            ' CESS is filled in both tax modes, with the same zero handling.
            cess = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
            If cess = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle


            ' The editor is opened on the third visible column and then on the first before
            ' UpdateCurrentRow commits the row to the data source. AddNewRow then starts an empty
            ' row so the next item can be picked straight away.
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()


        Else

            ' Validation failed, so the lookup is reset and the item is not filled in. The reset
            ' comes back here once with no item, which shows nothing.
            If CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue Is Nothing Then Exit Sub
            CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
            GlobalModule.Msg("Business Name not available")


        End If


    End Sub

    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel1.Click
    End Sub

    ''' <summary>
    ''' Walks rows from last to first, so deleting a 'No Item' row does not shift the indexes still
    ''' to be visited.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer = 0
        For i = GridView1.RowCount - 1 To 0 Step -1
            ' Traverse the RowCount
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Formats are reapplied on every row-count change. DateTime columns show a long date with
        ' the weekday, and Double columns show two decimals with a summed footer.
        For Each col As GridColumn In GridView1.Columns
            If (col.ColumnType.ToString() = "System.DateTime") Then
                col.DisplayFormat.FormatType = FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If (col.ColumnType.ToString() = "System.Double") Then
                col.DisplayFormat.FormatType = FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"

                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the Child call for a new business, the Business table is refilled for _CompanyCode
        ' so the lookup can offer the new entry. The item button below does the same for the Item
        ' table.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position)
    End Sub

    Private Sub RepositoryItemButtonEdit1_MouseHover(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    Private Sub WindowsUIButtonPanel3_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel3.ButtonClick

    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1 units, where ComboBoxEdit1 index 0, 1 and 2 mean
    ''' days, months and years; any other index leaves DateEdit2 as it is. AddMonths clamps to the
    ''' month end, so 31 January plus 1 month gives the last day of February.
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
    ''' <summary>
    ''' Changing either the count or the unit recomputes the date at once.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the flyout with the spin editor and recomputes the date;
        ' other buttons are not handled here.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            ' Overwrites TextEdit3 with TextEdit4's text; nothing is merged.
            TextEdit3.Text = TextEdit4.Text
            GlobalModule.alert(Me, "Copyied", "Shipping Address copied to billing address.")


        End If
    End Sub

    Private Sub BarEditItem1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.Click

    End Sub


    Sub deletingoperatin(ByVal totalamount As Double)

    End Sub

    ''' <summary>
    ''' Validating on show marks failing fields at once. OldValue keeps GetTotal of the total-amount
    ''' column as the total the form opened with.
    ''' </summary>
    Private Sub New_Sale_Invoice_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        DxValidationProvider1.Validate()
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub BarEditItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pinning keeps the item column in view while scrolling sideways. The next handler
            ' does the same for the total column on the right.
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then

            ' Both columns are put back at visible positions 4 and 5 each time they are shown.
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5

        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell


    End Sub

    ''' <summary>
    ''' Works backwards from a tax-inclusive total typed into TextEdit7 for the focused row.
    ''' Example: total 118, IGST 18, other rates 0, quantity 2 and discount 5 give taxable 118 /
    ''' 1.18 = 100, rate (5 × 2 + 100) / 2 = 55, total discount 10, IGST amount 18, and a rebuilt
    ''' total of 118.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString().Trim() <> "" Then

            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            Dim quantity As Double = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))
            ' A zero quantity skips the whole calculation, which also keeps the rate division from
            ' dividing by zero.
            If quantity <> "0" Then
                Dim rowHandle As Integer = 0
                rowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))
                Dim taxable As Double = 0
                Dim rate As Double = 0
                ' All four rates are summed, so the taxable value is the total divided by 1 plus
                ' the combined rate.
                taxable = (Convert.ToDouble(TextEdit7.Text.ToString())) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")))) + (taxable)) / (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))), 2)


                ' The taxable value is stored as a two-decimal string. The tax amounts below read
                ' it back from the row, so they work from that rounded figure.
                SetRowValue(GridView1, colTaxableValues, taxable.ToString("F"))
                SetRowValue(GridView1, col1rate, rate.ToString)
                Dim discount As Double = 0
                discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
                SetRowValue(GridView1, colTotalDiscount, discount)
                Try
                    ' Each tax amount is written only when its rate is nonzero. A failure in any
                    ' of these steps clears TextEdit7 and carries on with the next step.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then

                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Dim total As Double = 0
                Try

                    ' The total is rebuilt from the rounded parts and replaces the typed value set
                    ' above, so it can differ from the input by a few cents of rounding.
                    total = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_"))), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                ' Commits the row and clears the input for the next entry.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
            End If

        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub
End Class
