' Two button handlers recalculate the focused line of the invoice grid, and two Leave handlers
' keep three flyout boxes in step. The first handler turns the line into one unit priced from a
' tax-inclusive bill amount and a rate. The second applies a percentage to either the per-unit or
' the total discount, depending on the focused column. Both then write taxable value, per-tax
' amounts and line total to the row. Later steps read back cells such as "Taxable Values" that
' earlier SetRowValue calls set, so the steps must stay in this order. The Leave handlers hold the
' relation rate = bill amount + discount between txtRate, txtBillAmt and txtDis.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames
Imports System.IO.Ports
Imports Bunifu
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports WebSocket4Net
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Imaging
Imports System.Data.SqlClient

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Rebuilds the focused row as a single unit from the bill amount in txtBillAmt, which includes
    ''' tax, and the pre-discount rate in txtRate. The discount is whatever separates the rate from
    ''' the tax-free value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            ' Any exception in this block, such as non-numeric text in the boxes, is shown by the
            ' outer catch. The boxes are read before the first cell is written.
            If txtBillAmt.Text.ToString.Trim() <> "" And txtRate.Text.ToString.Trim() <> "" Then
                ' VB converts the "0" comparison below numerically, so the row is changed only
                ' when its quantity is nonzero. A zero quantity skips all writes, but the boxes
                ' are still cleared at the end.
                Dim quantity As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                If quantity <> "0" Then
                    Dim unitDiscount As Double
                    Dim taxableValue As Double = 0
                    'count total 
                    taxableValue = System.Convert.ToDouble(Me.txtBillAmt.Text.ToString) / (1 + (((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")))) / 100))
                    Dim rate As Double = Math.Round(System.Convert.ToDouble(Me.txtRate.Text.ToString), 2)

                    ' The quantity becomes 1 because the bill amount is taken as the price of the
                    ' whole line.
                    SetRowValue(GridView1, colQuantity, "1")
                    ' This total is provisional; the tax step below replaces it with taxable value
                    ' plus tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(System.Convert.ToDouble(Me.txtBillAmt.Text.ToString), 2))

                    ' taxableValue removes tax from the bill: bill / (1 + sum of the four rates / 100).
                    ' For example, 118 with CGST 9 and SGST 9 gives 118 / 1.18 = 100. It is stored
                    ' as a two-decimal string, so the tax amounts below use the rounded value.
                    SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))

                    ' The rounded rate is stored in "1/Rate" so the next line can read it back
                    ' with the taxable value.
                    SetRowValue(GridView1, col1rate, rate)
                    ' Unit discount = rate − taxable value. For example, rate 120 and taxable 100
                    ' give 20. It is negative if the rate is below the tax-free value.
                    unitDiscount = Math.Round(System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)

                    SetRowValue(GridView1, col1discount, unitDiscount)
                    ' With quantity fixed at 1, the total discount equals the unit discount.
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    '...........Taxt Calculation part *****************....................

                    Try
                        Dim igstRate As Double = Math.Round(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST"), 2)
                        ' Each tax amount is written only for a nonzero rate. A zero rate leaves
                        ' that amount cell holding its earlier value, and the total below still
                        ' adds it.
                        If igstRate <> "0" Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100, 2))

                        End If
                    Catch ex As Exception
                        ' A failure in one tax step only clears the boxes; the next tax step and
                        ' the total still run.
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""

                    End Try

                    Try
                        Dim cgstRate As Double = CDbl(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST"))
                        If cgstRate <> "0" Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try

                    Try
                        Dim sgstRate As Double = CDbl(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST"))
                        If sgstRate <> "0" Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try

                    Try
                        Dim cessRate As Double = CDbl(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS"))
                        If cessRate <> "0" Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try

                    Try
                        Dim lineTotal As Double
                        ' Line total = taxable value + CGST + SGST + IGST + CESS amounts, each
                        ' already rounded. For example, 100 + 9 + 9 gives 118. Because the taxable
                        ' value was rounded first, the total can differ from the entered bill by a
                        ' cent.
                        lineTotal = Math.Round(((System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_"))) + (System.Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")))), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try

                    '...........Taxt Calculation part *****************....................
                    Me.GridView1.UpdateCurrentRow()
                    Me.txtBillAmt.Text = ""
                    Me.txtRate.Text = ""
                    Me.txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(1)

                End If
                ' Runs whether or not the quantity was zero. For a nonzero quantity it repeats the
                ' clearing and hiding done just above.
                Me.txtBillAmt.Text = ""
                Me.txtRate.Text = ""
                Me.txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(1)

            Else
                ' Both the bill amount and the rate must be filled before anything is computed.
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' When a bill amount is present, it takes priority and the discount is derived as rate − bill.
    ''' For example, rate 120 and bill 100 give 20.00. Otherwise a missing bill is filled in from
    ''' rate − discount.
    ''' </summary>
    Private Sub txtRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate.Leave
        Try
        If Me.txtBillAmt.Text.ToString.Trim() <> "" Then
            If Me.txtRate.Text.ToString.Trim() <> "" Then
                Dim discount As Double
                discount = System.Convert.ToDouble(Me.txtRate.Text) - System.Convert.ToDouble(Me.txtBillAmt.Text)
                Me.txtDis.Text = discount.ToString("F")
            End If
        Else
            If Me.txtDis.Text.ToString.Trim() <> "" Then
                If Me.txtRate.Text.ToString.Trim() <> "" Then
                    Dim billAmount As Double
                    billAmount = System.Convert.ToDouble(Me.txtRate.Text) - System.Convert.ToDouble(Me.txtDis.Text)
                    Me.txtBillAmt.Text = billAmount.ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            ' Non-numeric text in any box reaches this catch, and the boxes keep their contents.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors txtRate_Leave. With a bill amount present, the rate becomes bill + discount: 100 +
    ''' 20 gives 120.00. Without one, the bill is derived from rate − discount.
    ''' </summary>
    Private Sub txtDis_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDis.Leave
        Try
        If Me.txtBillAmt.Text.ToString.Trim() <> "" Then
            If Me.txtDis.Text.ToString.Trim() <> "" Then
                Dim rate As Double
                rate = System.Convert.ToDouble(Me.txtBillAmt.Text) + System.Convert.ToDouble(Me.txtDis.Text)
                Me.txtRate.Text = rate.ToString("F")
            End If
        Else
            If Me.txtDis.Text.ToString.Trim() <> "" Then
                If Me.txtRate.Text.ToString.Trim() <> "" Then
                    Dim billAmount As Double
                    billAmount = System.Convert.ToDouble(Me.txtRate.Text) - System.Convert.ToDouble(Me.txtDis.Text)
                    Me.txtBillAmt.Text = billAmount.ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Applies the percentage typed in TextEdit13 to the focused row. The discount part runs only
    ''' when the focused column is "1/Discount" or "Total Discount". Any other column skips it, but
    ''' taxes and the total are still recomputed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel5.Click

        ' TryParse rejects non-numeric text before any conversion, so bad input only shows the
        ' message.
        If Me.TextEdit13.Text.ToString.Trim() <> "" AndAlso Double.TryParse(Me.TextEdit13.Text.ToString, Nothing) Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double
                quantity = GetRowValue(Me.GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim unitDiscount, taxableValue, totalDiscount As Double
                    unitDiscount = 0
                    ' Per-unit mode takes the percentage of the unit rate. For example, rate 200
                    ' and 10% give a unit discount of 20.
                    unitDiscount = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, col1rate)) * System.Convert.ToDouble(Me.TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)
                    ' Taxable = quantity × rate − unit discount × quantity. With quantity 3 this
                    ' is 600 − 60 = 540.
                    taxableValue = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, col1rate)) - (unitDiscount * System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)
                    ' The total discount is computed from the unit discount read back from the
                    ' row: 3 × 20 = 60.
                    totalDiscount = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double
                quantity = GetRowValue(Me.GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim totalDiscount, taxableValue, unitDiscount As Double
                    totalDiscount = 0
                    taxableValue = 0
                    ' The percentage is taken of rate × quantity. For example, rate 200, 10% and
                    ' quantity 3 give a total discount of 60, taxable 540, and 20 per unit.
                    totalDiscount = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, col1rate)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)) * System.Convert.ToDouble(Me.TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)
                    taxableValue = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, col1rate)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)
                    ' The unit discount is derived by dividing and then rounding, so it may not
                    ' multiply back exactly. For example, a total of 100 over quantity 3 gives
                    ' 33.33.
                    unitDiscount = Math.Round(totalDiscount / System.Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            Try
                ' The tax and total steps below match the first handler. Each reads the taxable
                ' value just written, and each skips its write when its rate is zero.
                Dim igstRate As Double = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colIGST)), 2)
                If igstRate <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colTaxableValues)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                ' A failure only clears the percentage box; the remaining tax steps and the total
                ' still run.
                Me.TextEdit13.Text = ""
            End Try

            Try
                Dim cgstRate As Double = System.Convert.ToDouble(GetRowValue(Me.GridView1, colCGST))

                If cgstRate <> "0" Then

                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colTaxableValues)) * System.Convert.ToDouble(GetRowValue(Me.GridView1, colCGST)) / 100, 2))


                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try

            Try
                Dim sgstRate As Double = CDbl(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST"))
                If sgstRate <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round((System.Convert.ToDouble(GetRowValue(Me.GridView1, colTaxableValues))) * (System.Convert.ToDouble(GetRowValue(Me.GridView1, colSGST))) / 100, 2))
                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try

            Try
                Dim cessRate As Double = System.Convert.ToDouble(GetRowValue(Me.GridView1, colCESS))
                If cessRate <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round((System.Convert.ToDouble(GetRowValue(Me.GridView1, colTaxableValues))) * (System.Convert.ToDouble(GetRowValue(Me.GridView1, colCESS))) / 100, 2))
                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try

            Try
                Dim lineTotal As Double
                ' The sum of taxable value and the four tax amounts, rounded to two decimals,
                ' becomes the line total.
                lineTotal = Math.Round(System.Convert.ToDouble(GetRowValue(Me.GridView1, colTaxableValues)) + System.Convert.ToDouble(GetRowValue(Me.GridView1, colCGSTAmt_)) + System.Convert.ToDouble(GetRowValue(Me.GridView1, colSGSTAmt_)) + System.Convert.ToDouble(GetRowValue(Me.GridView1, colIGSTAmt_)) + System.Convert.ToDouble(GetRowValue(Me.GridView1, colCESSAmt_)), 2)

                SetRowValue(GridView1, colTotalAmt_, lineTotal)

            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            ' The box is cleared and the flyout hidden only after valid input. Invalid input
            ' leaves both as they are and shows the message instead.
            Me.TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(1)

        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

End Class
