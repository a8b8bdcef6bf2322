' Re-prices the focused line of GridView1 on a sale invoice from totals typed into text boxes. One
' button takes a tax-inclusive amount and a quantity. It backs out the taxable value using the
' row's CESS, IGST, SGST and CGST percentages, derives the per-unit and total discount against the
' row's 1/Rate, writes each nonzero tax amount, and rebuilds the line total from the taxable value
' plus the four tax amounts. The other button does the same for a single unit from an amount and a
' rate, and the two Leave handlers keep rate equal to amount plus discount across three boxes.
' Both buttons write through SetRowValue, read the results back from the row by field name, and
' call UpdateCurrentRow before clearing their input boxes.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports WebSocket4Net
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrinterSettings
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports Bunifu
Imports BunifuAnimatorNS

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a tax-inclusive amount (TextEdit8) and a quantity (TextEdit9) to the focused row.
    ''' Example with amount 118, quantity 2, 1/Rate 100, CGST 9, SGST 9, and IGST and CESS 0: the
    ''' taxable value is 118 / 1.18 = 100, gross is 200, the per-unit discount is (200 - 100) / 2 =
    ''' 50, the total discount is 100, CGST and SGST are 9 each, and the line total comes back to
    ''' 118.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' The text checks reject blank boxes and a literal "0". The final AndAlso also rejects
            ' a quantity such as "0.00" that parses to zero, which guards the division by quantity
            ' below. The quantity is parsed only after the text checks pass, and non-numeric text
            ' then throws into the outer Catch. An amount like "0.00" passes and flows through as
            ' zero.
            If Not TextEdit8.Text.Trim = "" And Not TextEdit9.Text.Trim = "" And Not TextEdit8.Text.Trim = "0" And Not TextEdit9.Text.Trim = "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                ' Gross value is quantity times the row's per-unit price in 1/Rate, rounded to two
                ' decimals; it is used only to derive the discount.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim taxableValue As Double = 0
                ' Backs the pre-tax value out of the tax-inclusive amount by dividing by 1 plus
                ' the sum of the four percentage rates over 100; with 18 percent in total, 118
                ' becomes 100.00.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                ' TotalAmt first receives the typed amount, but it is overwritten at the end by
                ' the sum of separately rounded parts, which may differ slightly from it.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                ' The per-unit discount is the gross price at 1/Rate minus the taxable value,
                ' spread over the quantity. It turns negative when the pre-tax value exceeds
                ' quantity times 1/Rate.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Reads the quantity and per-unit discount back from the row by field name instead
                ' of using local values, so this step depends on SetRowValue having written those
                ' values to the focused row.
                Dim totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldiscount)

                Dim igstRate As Double
                ' Each tax gets its own Try, so a rate that cannot be converted to a number only
                ' clears the input boxes and skips that tax. The later steps still run because
                ' they read only from the row. A zero rate writes nothing, leaving that amount
                ' column as it was.
                Try
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If (igstRate) = 0 Then
                    Else
                        ' Tax amount = Taxable Values × rate / 100, rounded to two decimals, using
                        ' the taxable value just written to the row; 100 at 9 percent gives 9.
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cgstRate As Double
                Try
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If (cgstRate) = 0 Then
                    Else
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim sgstRate As Double
                Try
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If (sgstRate) = 0 Then
                    Else
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cessRate As Double

                Try
                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If (cessRate) = 0 Then
                    Else
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim lineTotal As Double
                    ' The final line total is rebuilt from the row's taxable value and all four
                    ' tax amount columns. If any of those cells is not numeric, this step fails
                    ' and the TotalAmt written earlier stays.
                    lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the edits to the focused row before the boxes are cleared for the next
                ' entry.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else

                ' Shown for blank or zero input; the boxes keep what was typed so it can be
                ' corrected.
                MessageBox.Show("Please Enter some value or Zero not allow.")

            End If
        Catch ex As Exception
            ' Any failure outside the inner Try blocks, such as a non-numeric amount or an
            ' unconvertible rate cell, clears both boxes and shows the exception text. Row values
            ' already written stay in place.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Applies an amount (txtBillAmt) and a rate (txtRate) to the focused row as a single unit.
    ''' Nothing changes when the row's quantity is 0, but the input boxes are still cleared. An
    ''' exception outside the tax steps is shown in a message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try

            If Not txtBillAmt.Text.ToString().Trim() = "" And Not txtRate.Text.ToString().Trim() = "" Then
                Dim quantity As Double
                quantity = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                ' The Double quantity is compared with the string "0" through numeric conversion,
                ' so any zero quantity skips the update. A Quantity cell that cannot be converted
                ' makes the assignment above throw into the outer Catch, which shows the message
                ' without clearing the boxes.
                If Not quantity = "0" Then

                    Dim taxableValue As Double = 0
                    Dim unitDiscount As Double = 0
                    ' Uses the same tax back-out as the quantity button but does not round here;
                    ' ToString("F") rounds to two decimals when the value is written. An amount of
                    ' 118 with CGST 9 and SGST 9 gives 100.00.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    Dim rate As Double = Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2)
                    ' The row becomes a single unit, so the typed rate is written as 1/Rate and
                    ' the per-unit discount doubles as the total discount.
                    SetRowValue(GridView1, colQuantity, "1")
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))

                    SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                    SetRowValue(GridView1, col1rate, rate)
                    ' Discount = 1/Rate minus Taxable Values, both read back from the row. With
                    ' rate 150 and taxable value 100.00 it is 50.00, and it turns negative when
                    ' the rate is below the pre-tax amount.
                    unitDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)
                    Dim igstRate As Double

                    Try
                        ' Only the IGST rate is rounded before its zero test; CGST, SGST and CESS
                        ' are tested as read. A failed conversion here clears all three input
                        ' boxes, including the discount box.
                        igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)

                        If (igstRate) = 0 Then
                        Else

                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Dim cgstRate As Double
                    Try

                        cgstRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")

                        If (cgstRate) = 0 Then
                        Else
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Dim sgstRate As Double

                    Try
                        sgstRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")

                        If (sgstRate) = 0 Then
                        Else
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Dim cessRate As Double

                    Try

                        cessRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")

                        If (cessRate) = 0 Then
                        Else
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        Dim lineTotal As Double
                        ' The line total again equals the taxable value plus the four tax amounts;
                        ' in the 118 example, 100 + 9 + 9 = 118.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
            Else
                ' Only the amount and rate boxes are required; the discount box may be blank.
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Outer failures, such as a non-numeric amount or rate, show the message and leave the
            ' boxes as typed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps rate = amount + discount when the rate box is left. With an amount present, the
    ''' discount becomes rate minus amount, so rate 150 and amount 118 give 32.00. With no amount,
    ''' the amount is filled in as rate minus discount. ToString("F") formats each result to two
    ''' decimals.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
        If Not txtBillAmt.Text.ToString().Trim() = "" Then
            If Not txtRate.Text.ToString().Trim() = "" Then
                txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
            End If


        Else
            ' Nothing is derived unless both the discount and the rate are present.
            If Not txtDis.Text.ToString().Trim() = "" Then
                If Not txtRate.Text.ToString().Trim() = "" Then
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If

        End If
        Catch ex As Exception
            ' Non-numeric text in any box used ends up here before any assignment, so no box is
            ' changed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the discount box is left. With an amount present it overwrites the rate; otherwise
    ''' it fills the amount from rate and discount. Blank boxes are never parsed, and non-numeric
    ''' text is reported in a message.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
        If Not txtBillAmt.Text.ToString().Trim() = "" Then
            If Not txtDis.Text.ToString().Trim() = "" Then
                ' Rate = amount + discount, the same relation txtRate_Leave keeps; amount 118 and
                ' discount 32 give 150.00.
                txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")

            End If

        Else
            If Not txtDis.Text.ToString().Trim() = "" Then
                If Not txtRate.Text.ToString().Trim() = "" Then
                    ' Uses the same fallback as txtRate_Leave when no amount has been typed:
                    ' amount = rate - discount.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
