' Two button handlers back-calculate the focused purchase-order grid row from figures typed into a
' flyout panel. The first takes a tax-inclusive line total and keeps the quantity and per-unit
' "1/Discount". From these it derives the taxable value and the "1/rate" unit rate. The second
' takes a total and a quantity and keeps the "1/Rate", deriving the taxable value and the per-unit
' discount. Both then recompute each tax amount from the CESS, IGST, SGST and CGST percentages,
' overwrite the total with the rounded sum of taxable value and tax amounts, commit the row, clear
' the inputs and hide the flyout. Values are written through SetRowValue and later steps read them
' back from the grid, so the order of writes matters.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Check Amt By Amount or Check Amt By Unit Rate"
    ''' <summary>
    ''' When the quantity is zero this does nothing and says nothing: the typed total stays in
    ''' TextEdit7 and the flyout stays open. Only empty input gets a message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel3.Click
        Try
            If TextEdit7.Text.ToString().Trim() <> "" Then
                Dim View1 As GridView = GridControl1.FocusedView
                Dim row As DataRowView = View1.GetRow(View1.FocusedRowHandle)
                ' Qty serves only the zero check; the calculations below re-read Quantity as
                ' Double. The cell is converted to Integer first, so a quantity of 0.4 counts as
                ' zero and the handler does nothing.
                Dim Qty As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                If Qty <> "0" Then
                    Dim intRowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                    ' The entered total is stored first but is replaced at the end by the
                    ' recomputed line total, which can differ from it by a cent.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

                    Dim taxableAmt As Double = 0
                    Dim unitRate As Double = 0
                    taxableAmt = (Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' The unit rate is the per-unit discount plus the taxable value per unit, so
                    ' the stored rate is the price before discount. Example: quantity 10,
                    ' "1/Discount" 5 and taxable 1000 give (50 + 1000) / 10 = 105.
                    unitRate = Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + taxableAmt))) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                    ' The taxable value is stored as text with two decimals; the tax and total
                    ' steps read this rounded cell back instead of using taxableAmt.
                    SetRowValue(GridView1, colTaxableValues, taxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, unitRate.ToString())
                    ' Quantity 10 at 5 per unit gives a total discount of 50.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    Dim igstRate As Double
                    ' Each tax block stands alone: a failure clears TextEdit7, but the following
                    ' blocks and the final total still run.
                    Try
                        igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        ' Nothing for a Double is zero, so a zero rate, or one below 0.005 that
                        ' rounds to zero, skips the write. That leaves whatever amount the cell
                        ' already held, and the line total still adds it.
                        If igstRate <> Nothing Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Dim cgstRate As Double
                    Try
                        cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                        If cgstRate <> Nothing Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Dim sgstRate As Double
                    Try
                        sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                        If sgstRate <> Nothing Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Dim cessRate As Double
                    Try
                        cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                        If cessRate <> Nothing Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    'set toatal amt within grid
                    Try
                        ' This sums the rounded cells, so it can miss the typed figure by a cent.
                        ' Example: 100 at CGST 6 and SGST 6, with the other amounts at zero,
                        ' stores taxable 89.29 and 5.36 per tax, giving 100.01.
                        Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    ' Commits the focused row's edits before the inputs are cleared and the flyout
                    ' closes.
                    GridView1.UpdateCurrentRow()
                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Unlike the second handler, this catch keeps the typed total and leaves the flyout
            ' open.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Check Rate By Amount or Check Rate By Unit Rate"
    ''' <summary>
    ''' TextEdit8 holds the tax-inclusive total and TextEdit9 the quantity. The "1/Rate" unit price
    ''' is kept and the per-unit discount absorbs the difference.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' The string tests refuse the text "0", and the final numeric test also refuses forms
            ' such as "0.0" or "00". That test runs only after the others pass. A quantity that is
            ' not a number throws here, and the catch clears both boxes and closes the flyout.
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim()) <> 0 Then
                ' This is the gross line value before discount, quantity times
                ' unit rate.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                ' Quantity is written first because the line-discount step reads it back from the
                ' grid. The total is read before it, so a total that is no number writes nothing.
                Dim enteredTotal As Double = Convert.ToDouble(TextEdit8.Text.ToString())
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                SetRowValue(GridView1, colTotalAmt_, Math.Round(enteredTotal, 2))

                Dim taxableAmt As Double = 0
                ' Unlike the first handler, the taxable value is rounded to two decimals before
                ' use. Example: 1120 at CGST 6 and SGST 6 gives 1000.
                taxableAmt = Math.Round((Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)

                SetRowValue(GridView1, colTaxableValues, taxableAmt.ToString("F"))
                ' The per-unit discount is the gap between gross and taxable value spread over the
                ' quantity. Example: "1/Rate" 120 and quantity 10 give gross 1200, so (1200 -
                ' 1000) / 10 = 20. A taxable value above the gross makes the discount negative.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableAmt) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Reads back the quantity and discount just written, giving 10 × 20 = 200 in the
                ' example.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Dim igstRate As Double
                ' The same zero-rate rule applies as in the first handler: a rate that rounds to
                ' zero leaves the old amount in place. A failure clears both inputs and lets the
                ' remaining steps continue.
                Try

                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If igstRate <> Nothing Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cgstRate As Double
                Try
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If cgstRate <> Nothing Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try

                Dim sgstRate As Double
                Try
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> Nothing Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try
                Dim cessRate As Double
                Try
                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If cessRate <> Nothing Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try

                'set toatal amt within grid
                Try
                    ' Continuing the example, 1000 + 60 + 60 = 1120 matches the typed total. Other
                    ' totals can be off by a cent because each cell is rounded on its own.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try
                ' Commits the focused row's edits before the inputs are cleared and the flyout
                ' closes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Writes made before the failure, such as the new quantity and total, stay in the row;
            ' only the inputs are cleared.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

End Class
