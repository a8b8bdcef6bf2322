' Two flyout buttons rebuild the focused invoice grid row by working backwards from a
' tax-inclusive amount typed into the flyout. Each removes the summed CESS, IGST, SGST and CGST
' percentages from that amount to get the taxable value, and derives the discount against the
' row's 1/Rate. Each then recomputes every nonzero tax amount and the line total from the stored
' taxable value. Later steps read earlier results back out of the row with GetRowCellValue, so the
' order of the writes matters.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraRichEdit
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports Newtonsoft.Json
Imports WebSocket4Net
Imports System.IO.Ports

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works back one line from a typed line total (TextEdit8) and quantity (TextEdit9). It fills
    ''' the taxable value, per-unit and total discount, each tax amount and the line total. Empty
    ''' input, the literal "0" in either box, or a zero quantity is rejected.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                ' Gross value is the quantity times the row's 1/Rate, rounded to two places. The
                ' discount is measured as the gap between this figure and the taxable value.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim TaxableAmt As Double = 0.0
                Dim rate As Double = 0.0
                ' Divides the typed tax-inclusive total by one plus the summed tax percentage.
                ' Example: a total of 118 with CGST 9 and SGST 9 gives 118 / 1.18 = 100.
                TaxableAmt = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString)
                ' This typed total is provisional; the sum of the taxable value and the recomputed
                ' tax amounts overwrites it further down.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                ' The per-unit discount spreads the gap between gross and taxable value over the
                ' quantity. Example: quantity 2 at rate 60 gives a gross of 120, so (120 - 100) /
                ' 2 = 10.
                SetRowValue(GridView1, col1discount, Math.Round(((grossValue - TaxableAmt) / Convert.ToDouble(TextEdit9.Text.ToString)), 2))
                ' Reads Quantity and 1/Discount back from the row rather than reusing locals, so
                ' it depends on the writes above. In the example, 2 x 10 = 20.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
                SetRowValue(GridView1, colTotalDiscount, CDbl(totalDiscount))
                ' Each tax block is independent: a failure clears the inputs, but execution still
                ' falls through to the next block. A zero rate skips the write, leaving that
                ' amount column at its current value.
                Try
                    Dim taxRate As Double
                    taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If taxRate = 0 Then

                    Else
                        ' The tax amount is the stored taxable value times the rate percent, so
                        ' 100 at 9 gives 9.
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim taxRate As Double
                    taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If taxRate = 0 Then

                    Else
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim taxRate As Double
                    taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If taxRate = 0 Then

                    Else
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim taxRate As Double
                    taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If taxRate = 0 Then

                    Else
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try

                    ' The final line total is rebuilt from the row's stored taxable value and all
                    ' four amount columns. Rounding in the parts can make it differ slightly from
                    ' the typed total. The example gives 100 + 9 + 9 = 118.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_"))) + (Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")))) + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_"))), 2)
                    SetRowValue(GridView1, colTotalAmt_, CDbl(lineTotal))
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the edited row in the grid before the inputs are cleared and the flyout
                ' closes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Any unexpected error, including unparseable input, clears both boxes and closes the
            ' flyout before the message is shown.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the focused row as a single unit from a typed tax-inclusive bill amount
    ''' (txtBillAmt) and a unit rate (txtRate). Only emptiness of the two boxes is checked, so bad
    ''' numbers surface through the outer Catch.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                ' The row's existing quantity serves only as a guard and is then replaced by 1.
                ' CInt rounds half to even, so a quantity of 0.5 or less counts as zero and the
                ' row is left unchanged.
                Dim Qty = CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))
                If Qty = "0" Then

                Else
                    Dim TaxableAmt As Double = 0.0
                    Dim rate As Double = 0.0
                    ' Same back-calculation as the other button, except the result is not rounded
                    ' here. The "F" format on the write below still stores it with two decimals.
                    TaxableAmt = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    Dim rateVal As Double = Convert.ToDouble(txtRate.Text.ToString)
                    SetRowValue(GridView1, colQuantity, "1")
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(rateVal, 2))
                    ' Reads back the rate written just above. With a quantity of 1, the discount
                    ' is the rate minus the taxable value, and both per-unit and total discount
                    ' get that same figure. Example: a bill of 112 with IGST 12 gives taxable 100,
                    ' and a rate of 110 gives a discount of 10.
                    Dim discount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))), 2)
                    SetRowValue(GridView1, col1discount, CDbl(discount))
                    SetRowValue(GridView1, colTotalDiscount, CDbl(discount))
                    Try
                        Dim taxRate As Double
                        taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If taxRate = 0 Then

                        Else
                            ' In the example, IGST on the taxable value is 100 x 12 / 100 = 12.
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim taxRate As Double
                        ' Unlike IGST, the CGST, SGST and CESS rates are compared with zero
                        ' without first rounding to two places.
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")
                        If taxRate = 0 Then

                        Else
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim taxRate As Double
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                        If taxRate = 0 Then

                        Else
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim taxRate As Double
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")
                        If taxRate = 0 Then

                        Else
                            SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' The line total is rebuilt from the stored parts. In the example, 100 +
                        ' 12 = 112 matches the typed bill amount.
                        Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_"))) + (Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")))) + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_"))), 2)
                        SetRowValue(GridView1, colTotalAmt_, CDbl(lineTotal))
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the row only on the nonzero-quantity path.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' Runs after both branches, so a zero-quantity row still clears the inputs and
                ' closes the flyout. On the nonzero path it repeats the clean-up just done.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Unlike the other button, an error here only shows the message. The inputs stay
            ' filled and the flyout stays open.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
