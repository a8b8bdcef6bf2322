' Handles the item grid of a sale-return invoice form: picking an item from the search lookup
' fills the focused row with its type, HSN/SAC, quantity 1, discount, rate, description and tax
' rates, then commits it and opens a new row. A flyout lets the user enter a tax-inclusive line
' total, from which the taxable value, rate, discount total, tax amounts and final total of the
' focused row are worked out backwards. Whenever the row count changes, rows showing "No Item" are
' removed and date and number columns get their display formats and sums. Ribbon buttons open
' child forms for new businesses and items and then reload the matching lookup tables, and check
' items pin or show grid columns.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Linq
Imports System.Convert
Imports DevExpress.XtraEditors.Repository

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' The row is filled only when the form's validation rules pass; otherwise a value just
        ' picked is cleared again.
        If DxValidationProvider1.Validate() Then
            Dim cessRate As Double
            Dim discountText As String
            Dim itemText As String

            itemText = GridView1.GetFocusedRowCellDisplayText(colItem)

            GlobalModule.SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            Try
                ' A missing or unparsable expiry date throws inside Convert.ToDateTime and is
                ' ignored, so the pick goes on without a warning.
                If Now() >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then   '-------check for expire
                    GlobalModule.Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try

            GlobalModule.SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            GlobalModule.SetRowValue(GridView1, colQuantity, 1)

            discountText = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            ' An empty discount in the lookup is stored as 0.0, so the rate formulas below always
            ' find a number in the discount cell.
            If discountText = "" Then

                GlobalModule.SetRowValue(GridView1, col1discount, 0.0)

            Else
                GlobalModule.SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' For prices that include tax, the tax is stripped using IGST only and the
                ' per-unit discount is added back. Example: price 118, discount 10, IGST 18 gives
                ' (118-10)/1.18 = 91.525, then 10*1 + 91.525 = 101.53 as rate. Any failure in this
                ' block falls back to the raw selling price.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim rateText As String
                    Dim rate As Double = 0
                    Dim rateWithoutTax As Double = 0
                    rateWithoutTax = (GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                    rate = ((GetRowValue(GridView1, col1discount) * (Convert.ToDouble(GetRowValue(GridView1, colQuantity)))) + (rateWithoutTax))
                    rate = Math.Round(rate, 2)
                    GlobalModule.SetRowValue(GridView1, col1rate, rate)
                    rateText = rate.ToString
                    GlobalModule.alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + rateText)

                Else
                    GlobalModule.SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                GlobalModule.SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try

            GlobalModule.SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' The visibility of the IGST column chooses the tax scheme: with it shown, IGST is
            ' copied and CGST/SGST are forced to 0; with it hidden, IGST is 0 and CGST and SGST
            ' are copied.
            If colIGST.Visible = True Then  'Will Olny apply when visible is true

                Dim igstRate As Double
                igstRate = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                If igstRate = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colIGST, 0.0)
                Else
                    GlobalModule.SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                End If

                GlobalModule.SetRowValue(GridView1, colCGST, 0)
                GlobalModule.SetRowValue(GridView1, colSGST, 0)

            Else

                GlobalModule.SetRowValue(GridView1, colIGST, 0)

                Dim cgstRate As Double
                Dim sgstRate As Double

                cgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))

                If cgstRate = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colCGST, 0.0)
                Else
                    GlobalModule.SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If

                sgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                If sgstRate = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colSGST, 0)
                Else
                    GlobalModule.SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If

            End If

            ' CESS applies under both schemes, so it is set after the branch.
            cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))

            If cessRate = "0.00" Then
                GlobalModule.SetRowValue(GridView1, colCESS, 0)
            Else

                GlobalModule.SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))

            End If

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            ' Moving focus to a later column and back to the first, then UpdateCurrentRow, commits
            ' the filled row before AddNewRow opens an empty one for the next item.
            GridView1.FocusedColumn = GridView1.VisibleColumns(2) ' Focus on quantity
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)   'go to first column
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()
        ElseIf CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue IsNot Nothing Then
            ' Clearing the pick raises this handler again, without a value: that call tells nothing.
            CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
            GlobalModule.Msg("Business Name not available")
        End If
    End Sub
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Each DeleteRow raises RowCountChanged again; the flag makes those nested calls skip the
        ' cleanup so it runs once per outer change.
        If Not deletingPlaceholders Then
            deletingPlaceholders = True
            Try
                ' Walking from the last row down keeps the indices of rows not yet visited
                ' unchanged when a row is deleted.
                For i As Integer = GridView1.RowCount - 1 To 0 Step -1
                    If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                        GridView1.DeleteRow(i)
                    End If
                Next
            Finally
                deletingPlaceholders = False
            End Try
        End If
        ' Formats are reapplied on every count change, so columns of type DateTime and Double get
        ' their display format and a column sum even if they were set up after load.
        For Each column As GridColumn In GridView1.Columns
            If column.ColumnType.ToString() = "System.DateTime" Then
                column.DisplayFormat.FormatType = FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If column.ColumnType.ToString() = "System.Double" Then
                column.DisplayFormat.FormatType = FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"

                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next

    End Sub
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the child form for a new business, the Business table is refilled for the current
        ' company code so the lookup reflects what was saved there.
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern as for businesses, refilling the Item table that feeds the item lookup.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub
    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        ' The total-entry handler below hides FlyoutPanel1 again when it finishes.
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        ' SpinEdit1, ComboBoxEdit1 and the date ellipsis all route to change(), so each edit of
        ' these controls recomputes through one method.
        change()
    End Sub
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub
    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = ButtonPredefines.Ellipsis Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub
    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Ellipsis Then
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub
    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit1.Focus()
        DxValidationProvider1.Validate()
        ' The grand total of the total-amount column is kept at show time as OldValue.
        OldValue = GetTotal(colTotalAmt_)
    End Sub
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        ' Pinning the item column on the left keeps it in view while scrolling sideways; the next
        ' handler does the same for the total on the right.
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then

            colType.Visible = True
            colhsn_sac.Visible = True

            ' When shown again, type and HSN/SAC are placed at visible positions 4 and 5.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If

    End Sub
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

    End Sub
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        ' TextEdit7 holds a tax-inclusive line total; blank input only shows a message and the
        ' flyout stays open.
        If Not TextEdit7.Text.ToString().Trim() = "" Then

            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            Dim quantity As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
            ' A zero quantity skips all work, which keeps the division by quantity in the rate
            ' formula from running with 0.
            If Not quantity = "0" Then

                GlobalModule.SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))    'total value-----
                'this formula convret same as textedit3
                Dim taxableValue As Double = 0
                Dim rate As Double = 0
                ' The taxable value removes all four tax rates from the entered total. Example:
                ' 1180 with IGST 18 and the rest 0 gives 1180/1.18 = 1000.
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))  '--rate before tayy to show in gried--
                ' Rate is the per-unit price before discount: (discount*quantity +
                ' taxable)/quantity. Example: discount 5, quantity 2, taxable 1000 gives
                ' (10+1000)/2 = 505.
                rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + (taxableValue)) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                ' The taxable value is written as a two-decimal string, and the tax amounts below
                ' read that rounded value back, not the unrounded local.
                GlobalModule.SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))    'torn into string and show number in grid-
                GlobalModule.SetRowValue(GridView1, col1rate, rate.ToString())
                Dim totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                'here i use try catch for if user enter vs type value small than total tax then this tax recalculate with new enter value 
                Try

                    ' Each tax amount is taxable value * rate / 100, e.g. 1000*18/100 = 180; a
                    ' zero rate leaves that amount cell as it was.
                    Dim igstRate As Double = Math.Round(FocusedCellAsDouble("IGST"), 2)
                    If Not igstRate = 0 Then
                        GlobalModule.SetRowValue(GridView1, colIGSTAmt_, Math.Round(FocusedCellAsDouble("Taxable Values") * FocusedCellAsDouble("IGST") / 100, 2))
                    End If

                Catch ex As Exception
                    ' A read that fails here clears the entry box; the remaining steps still run.
                    TextEdit7.Text = ""
                End Try


                Try

                    Dim cgstRate As Double = Math.Round(FocusedCellAsDouble("CGST"), 2)

                    If Not cgstRate = 0 Then
                        GlobalModule.SetRowValue(GridView1, colCGSTAmt_, Math.Round(FocusedCellAsDouble("Taxable Values") * FocusedCellAsDouble("CGST") / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try

                    Dim sgstRate As Double = Math.Round(FocusedCellAsDouble("SGST"), 2)
                    If Not sgstRate = 0 Then
                        GlobalModule.SetRowValue(GridView1, colSGSTAmt_, Math.Round(FocusedCellAsDouble("Taxable Values") * FocusedCellAsDouble("SGST") / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try

                    Dim cessRate As Double = Math.Round(FocusedCellAsDouble("CESS"), 2)
                    If Not cessRate = 0 Then

                        GlobalModule.SetRowValue(GridView1, colCESSAmt_, Math.Round(FocusedCellAsDouble("Taxable Values") * FocusedCellAsDouble("CESS") / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                'sum of all tax+ taxable value
                Try

                    ' The line total is rebuilt from the rounded pieces, so it can differ by a
                    ' cent from the figure typed in; 1000 + 180 gives 1180 in the example.
                    Dim lineTotal = Math.Round(FocusedCellAsDouble("Taxable Values") + FocusedCellAsDouble("CGST Amt_") + FocusedCellAsDouble("SGST Amt_") + FocusedCellAsDouble("IGST Amt_") + FocusedCellAsDouble("CESS Amt_"), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalAmt_, lineTotal)

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                ' Committing the row, clearing the box and hiding the flyout leave it ready for
                ' the next entry.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' True while RowCountChanged is deleting "No Item" rows, so the events those deletions raise
    ''' do not start another pass.
    ''' </summary>
    Private deletingPlaceholders As Boolean

    ' Reads a cell of the focused row as a number; an empty cell counts as zero.
    Private Function FocusedCellAsDouble(fieldName As String) As Double
        Dim cell As Object = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, fieldName)
        If cell Is Nothing OrElse IsDBNull(cell) OrElse cell.ToString().Trim() = "" Then Return 0
        Return Convert.ToDouble(cell)
    End Function
End Class
