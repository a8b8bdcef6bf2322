' Applies a discount to the focused row of GridView1 from one of two text boxes: TextEdit14 takes
' a percentage and TextEdit15 takes an amount. The focused column, "1/Discount" or "Total
' Discount", decides whether the unit discount or the total discount is filled in first. The
' taxable value is held fixed, so the discount is added back onto it to derive the per-unit rate.
' Both handlers then recompute the IGST, CGST, SGST and CESS amounts and the total amount from the
' taxable value, and clear their text box. A third handler opens FlyoutPanel3 at the cursor.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient


Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Percentage mode. Any non-blank entry runs the tax and total recalculation below, even when
    ''' the focused column is neither discount column or the text does not parse. A non-numeric
    ''' entry therefore only refreshes the tax amounts.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click

        If TextEdit14.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then
                ' The row value is converted implicitly to Double. The test against "0" below
                ' compares numerically, because VB converts the string to Double.
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                ' Guards the divisions below, since Double division by zero gives Infinity or NaN
                ' instead of throwing.
                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim totalDiscount As Double = 0

                    ' Backs the discount out of the taxable value: discount = taxable − taxable /
                    ' (1 + pct / 100). With taxable 1100 and 10%, baseValue is 1000 and the discount is
                    ' 100. The taxable value itself is never changed.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString()) / 100), 2)
                    ' The whole backed-out discount is spread over the quantity and stored as the
                    ' unrounded unit discount.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                    ' The total is recomputed from the unit discount just written back to the row,
                    ' then rounded to two places.
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' Equals (discount + taxable) / quantity, the pre-discount unit price. With
                    ' taxable 1100, 10% and quantity 2, the discount is 100, the unit discount is
                    ' 50 and the rate is (100 + 1100) / 2 = 600.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then

                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim data1 As Double = 0

                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString()) / 100), 2)
                    ' The total discount is written first, as text, because the next two lines
                    ' read it back from the row. It uses the same formula as the other branch, so
                    ' 1100 at 10% again gives 100.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                    ' Taxable plus total discount, divided by quantity, gives the same rate as the
                    ' "1/Discount" branch.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            'Taxable Value * GST % / 100
            Try

                ' Each tax amount is taxable × rate / 100, rounded to two places. Each tax sits in
                ' its own Try, so a failing cell only clears the text box while the remaining
                ' taxes and the total still run. A zero rate leaves the existing amount cell as it
                ' was rather than setting it to zero.
                Dim IGST As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If IGST <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim CGST As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If CGST <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The SGST rate is read directly by the field name "SGST", not through GetRowValue
                ' and colSGST. The amount line still uses colSGST.
                Dim SGST As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If SGST <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim CESs As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If CESs <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The total sums the taxable value and the four tax amounts. No discount appears
                ' here because the taxable value is treated as already net of it.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            ' The box is cleared on every non-blank path. The catch blocks above only make the
            ' clearing happen earlier.
            TextEdit14.Text = ""


        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    ''' <summary>
    ''' Amount mode: TextEdit15 holds a currency amount rather than a percentage, and the same tax
    ''' and total recalculation follows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then

                    ' The entered value is stored as the unit discount without rounding.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString)

                    ' Rate = taxable / quantity + unit discount, left unrounded. With taxable
                    ' 1000, quantity 4 and entry 5, this gives 250 + 5 = 255. The next step then
                    ' gives a total discount of 4 × 5 = 20.
                    Dim rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, rate)

                    Dim totalDiscount As Double = (Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * (Convert.ToDouble(GetRowValue(GridView1, col1discount)))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
                Dim Quantity As Double = GetRowValue(GridView1, colQuantity)
                If Quantity <> 0 Then

                    ' The total discount is rounded to two places and stored first, because the
                    ' rate and unit discount read it back from the row. With taxable 1000,
                    ' quantity 4 and entry 20, the rate is 255 and the unit discount is 5.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString)

                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            ' These are the same per-tax steps as in the percentage handler. Here only IGST is
            ' rounded before the zero test; CGST, SGST and CESS compare the raw rate against "0",
            ' converted numerically.
            Try
                Dim igst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igst <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cgst As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgst <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim sgst As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If sgst <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cess As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cess <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                ' Taxable plus the four tax amounts, rounded to two places, as in the percentage
                ' handler.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            TextEdit15.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        ' Shows FlyoutPanel3 as a beak form at the current mouse position.
        FlyoutPanel3.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub


End Class
