' Recomputes the focused line of a sale-return grid from amounts typed into a flyout panel. The
' line's tax-inclusive total is turned back into a taxable value, then discount, IGST, CGST, SGST
' and CESS amounts and a fresh line total. There are two routes: one takes a total and a quantity,
' the other takes a bill amount and a rate with the quantity forced to 1. Each step reads back
' grid cells written by earlier steps, so the order of the SetRowValue calls matters. Two Leave
' handlers keep bill amount, rate and discount consistent as the user tabs between them.
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.VisualBasic.CallType
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters

Imports System.Data.Sql
Imports DevExpress.XtraBars

Imports DevExpress.Utils

Imports System.Deployment.Application
Imports DevExpress.XtraPivotGrid.Native
Imports DevExpress.XtraSpellChecker.Native

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a total amount (TextEdit8) and a quantity (TextEdit9) to the focused row. Taxable
    ''' value, discount, each tax amount and the line total are all derived from those two inputs
    ''' and the row's tax rates.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Both inputs must be non-empty and not the literal "0", and the quantity must also
            ' convert to a nonzero number. A quantity of "0.00" passes the text checks but is
            ' stopped by the numeric check.
            If (Not TextEdit8.Text.Trim() = "") And (Not TextEdit9.Text.Trim() = "") And (Not (TextEdit8.Text.Trim() = "0")) And (Not (TextEdit9.Text.Trim() = "0")) AndAlso (Convert.ToDouble(TextEdit9.Text.Trim()) <> 0) Then
                Dim grossValue As Double = 0
                Dim taxableValue As Double = 0


                ' The pre-discount value is the quantity times the row's "1/Rate", rounded to
                ' cents; it is compared against the taxable value below.
                grossValue = System.Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                Dim EnteredAmt As Double = Convert.ToDouble(TextEdit8.Text.ToString)
                ' The total is first set to the entered amount. It is replaced after the tax
                ' amounts are computed, by their sum, which can differ from the typed figure by
                ' rounding cents.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString) ''Rounding For Total Amounts
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2)) ''= CGst + SGst + IGst + Taxable Value
                taxableValue = 0
                ' Backs the taxable value out of the tax-inclusive amount by dividing by dratenex
                ' the summed CESS, IGST, SGST and CGST rates. For example, 118 at CGST 9 and SGST
                ' 9 gives 118 / 1.18 = 100.
                taxableValue = System.Math.Round((Convert.ToDouble(TextEdit8.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))), 2)

                ' Stored as a two-decimal string; later steps read it back and convert it to
                ' Double.
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                ' Per-unit discount is the pre-discount value minus the taxable value, spread over
                ' the quantity. For example, quantity 2 at rate 60 gives grossValue 120; with taxable 100
                ' that is (120 - 100) / 2 = 10. The guard at the top keeps the quantity from being
                ' the literal "0" here.
                SetRowValue(GridView1, col1discount, System.Math.Round(((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString)), 2)) ''1/Discount
                Dim totalDiscount As Double = 0
                ' Multiplies the quantity and per-unit discount read back from the row, so it
                ' depends on the two SetRowValue calls above having run first. With quantity 2 and
                ' discount 10 the total discount is 20.
                totalDiscount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Dim igstRate As Double = 0
                ' Each tax amount is computed in its own Try. A failure there clears the inputs
                ' but does not stop the method, so the later taxes and the total are still
                ' computed.
                Try
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    ' A zero rate leaves the IGST amount column as it was, and whatever it holds
                    ' still enters the line total below.
                    If Not igstRate = 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ''CGST
                Dim cgstRate As Double = 0
                Try
                    ' Same pattern as IGST: the CGST amount is the taxable value times the rate /
                    ' 100, rounded to cents.
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If Not cgstRate = 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ''SGST
                Dim sgstRate As Double = 0
                Try
                    ' With taxable 100 at SGST 9, the SGST amount is 9.00.
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If Not sgstRate = 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ''CESS
                Dim cessRate As Double = 0
                Try
                    ' CESS follows the same rule and is likewise skipped when its rate is zero.
                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If Not cessRate = 0 Then
                        SetRowValue(GridView1, colCESSAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim lineTotal As Double = 0
                    ' The line total is rebuilt from the stored components, for example 100 + 9
                    ' CGST + 9 SGST + 0 IGST + 0 CESS = 118. It overwrites the provisional total
                    ' set earlier.
                    lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal) ''= CGst + SGst + IGst + Taxable Value
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the edited focused row in the grid before the inputs are cleared and the
                ' flyout closes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)

            Else
                ' On a failed guard the inputs are kept so the user can correct them.
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Any unexpected failure clears both inputs and shows the exception text.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Applies a bill amount (txtBillAmt) and a rate (txtRate) to the focused row as a single unit.
    ''' The discount becomes the rate minus the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            Dim quantity As Int32 = 0
            If (Not txtBillAmt.Text.ToString.Trim() = "") And (Not txtRate.Text.ToString.Trim() = "") Then
                ' CInt rounds a fractional quantity to a whole number. This value only decides
                ' whether the row is updated; the row's quantity is then overwritten with 1.
                quantity = CInt(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))
                If (Not quantity = "0") Then
                    Dim unitDiscount As Double
                    Dim taxableValue As Double
                    Dim EnteredAmt As Double = Convert.ToDouble(txtBillAmt.Text.ToString)
                    Dim EnteredRate As Double = Convert.ToDouble(txtRate.Text.ToString)
                    SetRowValue(GridView1, colQuantity, "1")
                    ' Provisional total, replaced later by the sum of the taxable value and the
                    ' tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2)) ''= CGst + SGst + IGst + Taxable Value
                    taxableValue = 0
                    ' The taxable value is backed out of the tax-inclusive bill amount with the
                    ' summed rates. It is not rounded here; the "F" format on the next line stores
                    ' it with two decimals. A bill of 236 at IGST 18 gives 236 / 1.18 = 200.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))


                    SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))
                    ' The per-unit discount is the stored rate minus the stored taxable value.
                    ' With rate 250 and taxable 200 it is 50.
                    unitDiscount = System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount) ''1/Discount
                    ' Because the quantity is 1, the total discount equals the unit discount.
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    ''IGST
                    Dim igstRate As Double = 0
                    Try
                        ' IGST is rounded before the zero test, while the CGST, SGST and CESS
                        ' rates below are only converted with CDbl.
                        igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If Not igstRate = 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ''CGST
                    Dim cgstRate As Double = 0
                    Try
                        cgstRate = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))
                        ' A zero rate leaves that amount column untouched, and its current value
                        ' still counts toward the line total.
                        If Not cgstRate = 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ''SGST
                    Dim sgstRate As Double = 0
                    Try
                        sgstRate = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                        If Not sgstRate = 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ''CESS
                    Dim cessRate As Double = 0
                    Try
                        cessRate = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))
                        If Not cessRate = 0 Then
                            SetRowValue(GridView1, colCESSAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim lineTotal As Double = 0
                        ' For the 236 example at IGST 18, the total is 200 + 36 = 236.00.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal) ''= CGst + SGst + IGst + Taxable Value
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Saves the focused row after all of its cells have been set.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' These run whether or not the quantity was nonzero, so a zero quantity closes the
                ' flyout without changing the row.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                ' Shown when either the bill amount or the rate is empty.
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' When leaving the rate box, the discount is filled in if a bill amount exists. Otherwise the
    ''' bill amount is filled in from the rate and discount. Unparseable numbers are ignored, so the
    ''' fields stay as typed.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If Not txtBillAmt.Text.ToString.Trim() = "" Then
                If Not txtRate.Text.ToString.Trim() = "" Then
                    ' Discount = rate − bill amount; rate 250 and bill 200 give "50.00".
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If
            ElseIf Not txtDis.Text.ToString.Trim() = "" Then
                If Not txtRate.Text.ToString.Trim() = "" Then
                    ' Bill amount = rate − discount; rate 250 and discount 50 give "200.00".
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
        End Try

    End Sub
    ''' <summary>
    ''' When leaving the discount box, the rate is filled in as bill amount plus discount. If there
    ''' is no bill amount, the bill amount is derived from the rate and discount instead.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If Not txtBillAmt.Text.ToString.Trim() = "" Then
                If Not txtDis.Text.ToString.Trim() = "" Then
                    ' Rate = bill amount + discount; bill 200 and discount 50 give "250.00".
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            ElseIf Not txtDis.Text.ToString.Trim() = "" Then
                If Not txtRate.Text.ToString.Trim() = "" Then
                    ' The same rate-minus-discount rule as in txtRate_Leave, used when the bill
                    ' amount is empty.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
        End Try
    End Sub

End Class
