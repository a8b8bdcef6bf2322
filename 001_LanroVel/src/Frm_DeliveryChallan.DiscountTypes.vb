' Applies a discount entry to a line of GridView1 in the delivery challan form, then recomputes
' that line's tax amounts and total. Each button handler reads its own text box: TextEdit13 holds
' a percentage off the rate, TextEdit14 a percentage backed out of the existing taxable value, and
' TextEdit15 a flat amount. The focused grid column decides whether the entry is per unit
' ("1/Discount") or for the whole line ("Total Discount"), so three buttons and two columns give
' the six discount types. Values are read and written through GlobalModule.GetRowValue and
' SetRowValue. All three handlers then run the same tax sequence (IGST, CGST, SGST and CESS
' amounts from the taxable value, then the line total), so the discount step must come first.
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Skins
Imports System.Drawing.Printing
Imports DevExpress.XtraSplashScreen
Imports System.ServiceModel
Imports Newtonsoft.Json

Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '6 Discount type
    'Change in single form and complete form
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click

        ' Blank or non-numeric input is rejected here and asks for a value.
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then
            ' The field name of the focused column selects the branch. Any other column skips both
            ' discount branches, but the tax and total steps below still run on the row's current
            ' values.
            Dim tmp_FocusedColumn As String = GridView1.FocusedColumn.FieldName

            Dim unitDiscount As Double = 0.0
            Dim To_Disc_amt As Double = 0.0
            Dim To_TABLE_VALUES As Double = 0.0
            ' Percentage off the rate, per unit, with the rate itself left unchanged. For example,
            ' rate 250, quantity 4 and 10% give a unit discount of 25, a taxable value of 1000 −
            ' 100 = 900 and a total discount of 4 × 25 = 100.
            If tmp_FocusedColumn = "1/Discount" Then
                ' Only a quantity of 0 skips the discount. The divisions and products below use
                ' the same grid value.
                Dim tmp_Qty As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity))  ' Quantity
                If tmp_Qty <> "0" Then
                    unitDiscount = 0 : To_Disc_amt = 0
                    '1/DIscount Calculation
                    unitDiscount = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    ' The rounded unit discount must be written before the total discount step,
                    ' because that step reads it back from col1discount rather than using
                    ' unitDiscount.
                    GlobalModule.SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                    '(1/Discount * Quantity) - Total Discount
                    To_TABLE_VALUES = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) - Convert.ToDouble(unitDiscount) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, colTaxableValues, To_TABLE_VALUES)

                    'TotalDiscount Calculation
                    To_Disc_amt = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount)), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, To_Disc_amt)

                End If


            ElseIf tmp_FocusedColumn = "Total Discount" Then
                ' Only a quantity of 0 skips this branch.
                Dim tmp_Qty As Double = GlobalModule.GetRowValue(GridView1, colQuantity)
                If tmp_Qty <> "0" Then
                    Dim Totl_Dis As Double = 0.0
                    Dim I_per_Dis As Double = 0.0
                    ' Here the percentage is applied to quantity times rate. For example, 250 × 4
                    ' at 10% gives a total discount of 100.
                    Totl_Dis = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, Totl_Dis.ToString)

                    Dim Taxable_Values As Double = 0.0
                    ' For example, 250 × 4 − 100 = 900.
                    Taxable_Values = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) - Totl_Dis, 2)
                    GlobalModule.SetRowValue(GridView1, colTaxableValues, Taxable_Values)

                    Dim Per_uni_Dis As Double = 0.0

                    ' The total discount is spread back over the quantity. For example, 100 / 4 =
                    ' 25.
                    Per_uni_Dis = Math.Round(Totl_Dis / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    ' The per-unit figure is rounded on its own, so unit discount × quantity can
                    ' differ slightly from the total. For example, a total discount of 100 over 3
                    ' units gives 33.33.
                    GlobalModule.SetRowValue(GridView1, col1discount, Per_uni_Dis)
                End If
            End If

            'Calculation With Taxable Values Beside Column

            Try
                ' Each tax block has its own Try, so a failed conversion leaves that amount column
                ' as it was. The later blocks still run, except after a failed IGST block.
                Dim igstr As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)), 2)
                ' For a Double, Nothing equals 0, so a rate of 0 skips the update. The IGST amount
                ' column then keeps its earlier value, which the total step below still adds in.
                If igstr <> Nothing Then
                    Dim IGST As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colIGSTAmt_, IGST)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            ' Unlike the IGST check, the CGST rate is not rounded before its zero test here, so
            ' any nonzero rate, however small, produces an amount.
            Try
                Dim cGSTr As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST))
                If cGSTr <> Nothing Then
                    Dim CGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCGSTAmt_, CGST_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' The zero check reads the SGST cell by field name on the focused row, while the
                ' amount itself is computed from colSGST.
                Dim SGSTr As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If SGSTr <> Nothing Then
                    Dim SGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colSGSTAmt_, SGST_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                Dim CESSr As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS))
                If CESSr <> Nothing Then
                    Dim CESS As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCESSAmt_, CESS)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The line total is the taxable value plus all four tax amounts, rounded to 2 places.
            ' For example, 900 with CGST and SGST at 9% each (81 + 81) and IGST and CESS amounts
            ' of 0 gives 1062.
            Try
                Dim Total_Amount As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESSAmt_)), 2)
                GlobalModule.SetRowValue(GridView1, colTotalAmt_, Total_Amount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The input box is cleared on every path that passed the check, so each click needs a
            ' fresh value.
            TextEdit13.Text = ""

        Else
            ' Blank or unparseable input leaves the grid untouched.
            MessageBox.Show("Please Enter some value.")

        End If

    End Sub
    ''' <summary>
    ''' Percentage handler that keeps the taxable value fixed and works the discount and rate back
    ''' from it. The taxable value is treated as a base raised by the entered percentage, and the
    ''' raised part becomes the discount. The taxable value column is not rewritten here, so the tax
    ''' steps use it as it was.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, Nothing) Then
            Dim tmp_FocusedColumn As String = GridView1.FocusedColumn.FieldName
            If tmp_FocusedColumn = "1/Discount" Then
                Dim tmp_Qty As Double = GlobalModule.GetRowValue(GridView1, colQuantity)  'Quantity
                If tmp_Qty <> "0" Then
                    Dim baseValue As Double = 0.0
                    Dim To_Disc_amt As Double = 0.0
                    Dim To_TABLE_VALUES As Double = 0.0
                    '1/DIscount Calculation

                    baseValue = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' For example, a taxable value of 900 and 12.5% give a base of 900 / 1.125 =
                    ' 800. With quantity 4 the unit discount is (900 − 800) / 4 = 25, stored
                    ' without rounding, and the total discount below becomes 4 × 25 = 100.
                    GlobalModule.SetRowValue(GridView1, col1discount, (Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)))

                    'TotalDiscount Calculation
                    To_Disc_amt = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount)), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, To_Disc_amt)

                    Dim rate As Double = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    ' The rate is rebuilt so that rate × quantity − total discount equals the
                    ' taxable value: (100 + 900) / 4 = 250 in the example above.
                    GlobalModule.SetRowValue(GridView1, col1rate, rate)

                End If

            ElseIf tmp_FocusedColumn = "Total Discount" Then
                Dim tmp_Qty As Double = GlobalModule.GetRowValue(GridView1, colQuantity)
                If tmp_Qty <> "0" Then
                    Dim baseValue As Double = 0.0
                    Dim I_per_Dis As Double = 0.0
                    ' Same base as the per-unit branch, but here the difference becomes the total
                    ' discount first, and the unit discount and rate are derived from it. The
                    ' example above again gives 100, 25 and 250.
                    baseValue = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)

                    Dim Per_uni_Dis As Double = 0.0
                    Per_uni_Dis = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, col1discount, Per_uni_Dis)

                    Dim rate As Double = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            ' Unlike the percentage-off handler, a failed IGST conversion here only clears the
            ' input, and the remaining tax steps still run.
            Try
                Dim igstr As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)), 2)
                ' In this handler every rate is rounded to 2 places before its zero check, so a
                ' rate below 0.005 counts as 0 and is skipped. When the check passes, the amount
                ' still uses the unrounded rate.
                If igstr <> Nothing Then
                    Dim IGST As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colIGSTAmt_, IGST)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cGSTr As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST)), 2)
                If cGSTr <> Nothing Then
                    Dim CGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCGSTAmt_, CGST_)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim SGSTr As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If SGSTr <> Nothing Then
                    Dim SGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colSGSTAmt_, SGST_)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim CESSr As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS)), 2)
                If CESSr <> Nothing Then
                    Dim CESS As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCESSAmt_, CESS)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim Total_Amount As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESSAmt_)), 2)
                GlobalModule.SetRowValue(GridView1, colTotalAmt_, Total_Amount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            TextEdit14.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")

        End If

    End Sub
    ''' <summary>
    ''' Flat amount handler: the entered value is the discount itself, per unit or for the whole
    ''' line. As in the backing-out handler, the taxable value stays fixed and the rate is rebuilt
    ''' from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, Nothing) Then

            Dim tmp_FocusedColumn As String = GridView1.FocusedColumn.FieldName
            If tmp_FocusedColumn = "1/Discount" Then
                Dim tmp_Qty As Double = GlobalModule.GetRowValue(GridView1, colQuantity) ' Quantity
                If tmp_Qty <> "0" Then
                    ' This branch stores the entered number unrounded, while the Total Discount
                    ' branch rounds it to 2 places.
                    GlobalModule.SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)
                    ' For example, a taxable value of 900, quantity 4 and a unit discount of 25
                    ' give a rate of 225 + 25 = 250 and a total discount of 4 × 25 = 100. Neither
                    ' figure is rounded, and the ToString result is converted back to Double.
                    Dim rate As Double = (Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    GlobalModule.SetRowValue(GridView1, col1rate, rate)

                    Dim Total_disc As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount))
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, Total_disc)
                End If
            ElseIf tmp_FocusedColumn = "Total Discount" Then
                Dim tmp_Qty As Double = GlobalModule.GetRowValue(GridView1, colQuantity) ' Quantity
                If tmp_Qty <> "0" Then
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)
                    ' The rate uses the rounded total discount just written. With 900 and 100 over
                    ' quantity 4 it is 250, and the unit discount below is 25.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, col1rate, rate)
                    Dim Per_uni_Dis As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, col1discount, Per_uni_Dis)
                End If
            End If
            Try
                Dim igstr As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)), 2)
                ' The zero test is written against 0 here instead of Nothing. For a Double both
                ' compare the same, so a rate of 0 again skips the update.
                If igstr <> 0 Then
                    Dim IGST As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colIGSTAmt_, IGST)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cGSTr As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST))
                If cGSTr <> 0 Then
                    Dim CGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCGSTAmt_, CGST_)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' A rate of 0 skips the update. The amount itself uses the full colSGST value.
                Dim SGSTr As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If SGSTr <> 0 Then
                    Dim SGST_ As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colSGSTAmt_, SGST_)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim CESSr As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS))
                If CESSr <> 0 Then
                    Dim CESS As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCESSAmt_, CESS)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim Total_Amount As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESSAmt_)), 2)
                GlobalModule.SetRowValue(GridView1, colTotalAmt_, Total_Amount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            TextEdit15.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")

        End If
    End Sub
    ''' <summary>
    ''' Shows FlyoutPanel3 with its beak at the current mouse position.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        'Showing 6 discount type
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub


End Class
