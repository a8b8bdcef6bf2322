' Applies a discount to the focused line of GridView1 without changing that line's taxable value.
' The discount is worked backwards, and the unit rate is raised so that rate times quantity covers
' the taxable value plus the discount. Double-clicking RebtnDiscount opens FlyoutPanel3 at the
' pointer. One button handler takes a percentage from TextEdit14 and the other takes an amount
' from TextEdit15. The focused grid column decides whether the entry sets the unit discount or the
' total discount, and the other figure is derived from it. Both handlers then recompute the tax
' amounts and the line total, clear their text box and hide the flyout.
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraGrid.Views.BandedGrid

Imports DevExpress.Utils.Menu

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Manage Discount"


    ''' <summary>
    ''' Treats the TextEdit14 value as a percentage already included in the taxable value. A blank
    ''' or non-numeric entry only shows a message and leaves the flyout open. If the focused column
    ''' is neither discount column, only the tax and total recompute runs.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If Not TextEdit14.Text.ToString().Trim() = "" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Quantity is narrowed to Integer, so a fractional quantity is rounded before the
                ' zero test. A quantity that rounds to zero skips the discount step, but the tax
                ' recompute below still runs.
                Dim quantity As Integer = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0.0
                    Dim totalDiscount As Double
                    Dim rate As Double
                    ' This is the base with the percentage taken out, rounded to two places. With
                    ' taxable 118 and 18 entered, it is 118 / 1.18 = 100.
                    discountedValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / ((1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)

                    ' The unit discount is the stripped part spread over the quantity and is left
                    ' unrounded. With quantity 2, that is 18 / 2 = 9.
                    SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - discountedValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                    ' The total is rebuilt from the stored unit discount: 2 x 9 = 18.
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' The discount is added back on top of the taxable value per unit: (118 - 100
                    ' + 118) / 2 = 68. Rate times quantity less the total discount therefore
                    ' equals the taxable value again.
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' This uses the same percentage split as the unit branch, but the total is stored
                ' first and the unit discount is derived and rounded. Because of that, the two
                ' branches can differ in the last decimal, for example a total of 10 over quantity
                ' 3 gives 3.33 here.
                Dim quantity As Integer = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0.0
                    Dim totalDiscount As Double = 0.0
                    Dim unitDiscount As Double
                    Dim rate As Double
                    discountedValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / ((1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - (discountedValue)).ToString())
                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    ' This uses the stored total rather than discountedValue and gives the same
                    ' figure as the unit branch: (118 + 18) / 2 = 68.
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            ' Each tax sits in its own Try, so a blank or non-numeric cell does not stop the
            ' others, and a failure only clears the input box. A zero rate leaves the stored
            ' amount as it was instead of writing zero.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cgstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If cgstRate <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The SGST rate is read by field name on the focused row, while the amount below
                ' still uses colSGST.
                Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cessRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If cessRate <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The line total is the taxable value plus the four tax amounts, with no discount
                ' subtracted because the taxable value already excludes it. If any cell fails to
                ' convert, the total keeps its old value.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            ' The box is cleared on every path past validation, so the next opening of the flyout
            ' starts empty.
            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If



    End Sub

    ''' <summary>
    ''' Treats the TextEdit15 value as a money amount, either per unit or for the whole line
    ''' depending on the focused column. As in the percentage handler, the taxable value stays
    ''' fixed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If Not TextEdit15.Text.ToString().Trim() = "" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim totalDiscount As Double
                Dim rate As Double
                ' Quantity is rounded to a whole number only for the zero test, and the divisions
                ' below use the unrounded cell value.
                Dim quantity As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                If quantity <> 0 Then
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())
                    ' The rate is the taxable value per unit plus the entered unit discount and is
                    ' not rounded. With taxable 100, quantity 4 and 5 entered, the rate is 25 + 5
                    ' = 30.
                    rate = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString()
                    SetRowValue(GridView1, col1rate, rate)
                    ' This follows from the stored unit discount, giving 4 x 5 = 20 in that
                    ' example, and it is not rounded in this branch.
                    totalDiscount = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If


            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                If quantity <> 0 Then

                    ' The entered total is rounded to two places and stored as text before the
                    ' rate and unit discount are derived from it.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())

                    ' With taxable 100, quantity 4 and 20 entered, the rate is (100 + 20) / 4 =
                    ' 30.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                    ' The unit discount is derived from the stored total, giving 20 / 4 = 5, and
                    ' is rounded to two places.
                    Dim unitDiscount As Double = Math.Round((Convert.ToDouble(GetRowValue(Me.GridView1, Me.colTotalDiscount)) / Convert.ToDouble(GetRowValue(Me.GridView1, Me.colQuantity))), 2)


                    SetRowValue(Me.GridView1, col1discount, unitDiscount)

                End If

            End If


            ' The per-tax recompute matches the percentage handler, but only IGST is rounded
            ' before its zero test. A rate below 0.005 therefore counts as zero for IGST alone.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' The SGST rate is converted to Double before the zero test, so only a zero
                ' rate skips the update. The amount itself uses the full rate.
                Dim sgstRate As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If sgstRate <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cessRate <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' The total uses whatever amounts the cells now hold, including any left unchanged
                ' by a zero rate or a failed conversion.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Opens the discount flyout at the mouse pointer. The two handlers above close it with
    ''' HideBeakForm once a valid entry has been applied.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position)
    End Sub

#End Region

End Class
