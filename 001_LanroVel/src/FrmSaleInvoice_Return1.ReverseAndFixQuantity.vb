' Two flyout button handlers rework the focused row of the return grid so that its tax-inclusive
' total matches an amount the user typed. The first keeps the row's quantity and per-unit
' discount, then back-calculates the taxable value and unit rate from the new total. The second
' takes both a new total and a new quantity, then back-calculates the taxable value and per-unit
' discount from the row's existing "1/Rate". Both then recompute each tax amount from the taxable
' value, rebuild the total from the rounded parts, commit the row and close FlyoutPanel1. Later
' steps read back cells written by earlier ones, so the order of writes matters.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports WebSocket4Net
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports LanroVel.GlobalModule

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Total-only correction: TextEdit7 holds the new tax-inclusive amount for the focused row, and
    ''' the row's Quantity and "1/Discount" stay as they are.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        ' Blank or whitespace input shows a message and changes nothing in the grid.
        If TextEdit7.Text.ToString.Trim <> "" Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(GridControl1.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim CurrentRow As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)


            Dim quantity As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")

            ' A zero quantity exits silently before anything is written, because the unit rate
            ' below divides by Quantity.
            If quantity = "0" Then
                Exit Sub
            End If

            Dim enteredTotal As Double
            If Not Double.TryParse(TextEdit7.Text.ToString, enteredTotal) Then
                MessageBox.Show("Please Enter a valid amount.")
                Exit Sub
            End If

            ' This total is provisional: it is overwritten further down by the sum of the rounded
            ' taxable value and tax amounts.
            SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

            Dim taxableValue As Double = 0
            Dim rate As Double = 0
            Dim totalDiscount As Double

            ' Strips all four tax percentages out of the entered total. Example: 118 with CGST 9,
            ' SGST 9, IGST 0 and CESS 0 gives 118 / 1.18 = 100. This value is not rounded here;
            ' only its "F" string written below is.
            taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))

            ' Unit rate is the per-unit discount plus the per-unit taxable value. Example:
            ' "1/Discount" 2.5, Quantity 4, taxable 100 gives (10 + 100) / 4 = 27.5.
            rate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

            SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
            SetRowValue(GridView1, col1rate, rate.ToString)

            ' Total discount for the row, here 4 × 2.5 = 10, from the unchanged quantity and
            ' per-unit discount.
            totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)

            SetRowValue(GridView1, colTotalDiscount, totalDiscount)

            Dim igstRate As Double
            Try
                igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                ' Each tax amount is taxable value × rate / 100, rounded to 2 places, and is
                ' written only when that rate is non-zero. A failure clears TextEdit7 and moves on
                ' to the next tax instead of aborting.
                If igstRate <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            Dim cgstRate As Double
            Try
                cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                If cgstRate <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            Dim sgstRate As Double
            Try
                sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            Dim cessRate As Double
            Try
                cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                If cessRate <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try

            Try

                ' The total is rebuilt from the parts, for example 100 + 9 + 9 + 0 + 0 = 118.
                ' Because each part was rounded on its own, the result can differ by a cent from
                ' the typed amount.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try

            ' Commits the edited cells of the focused row before the input is cleared and the
            ' flyout is hidden.
            GridView1.UpdateCurrentRow()
            TextEdit7.Text = ""
            FlyoutPanel1.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Total-and-quantity correction: TextEdit8 is the new tax-inclusive total and TextEdit9 the
    ''' new quantity. The per-unit discount is derived so that quantity × "1/Rate" minus discount
    ''' equals the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then

                Dim newTotal As Double
                If Not Double.TryParse(TextEdit8.Text.ToString, newTotal) Then
                    MessageBox.Show("Please Enter a valid amount.")
                    Exit Sub
                End If

                ' Gross value before discount, for example quantity 5 × "1/Rate" 25 = 125.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                ' Quantity is written before totalDiscount is computed, because that step reads
                ' Quantity back from the row and must see the new value.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))

                Dim taxableValue As Double = 0
                Dim unitDiscount As Double = 0
                Dim totalDiscount As Double

                ' Unlike the total-only handler, the taxable value is rounded to 2 places here
                ' before it is used. Example: 118 at a combined 18% gives 100.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)

                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                ' The per-unit discount absorbs the gap between the gross and taxable values: (125
                ' − 100) / 5 = 5. A negative result follows if the new total exceeds the gross
                ' value plus tax.
                unitDiscount = Math.Round(((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString)), 2)

                SetRowValue(GridView1, col1discount, unitDiscount)

                ' Reads back the Quantity and "1/Discount" just written, giving 5 × 5 = 25 in the
                ' example.
                totalDiscount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)

                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Dim igstRate As Double
                Try
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    ' Same tax-amount rule as the total-only handler. A failure here clears both
                    ' input fields but still lets the remaining taxes and the total be computed.
                    If igstRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cgstRate As Double
                Try
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim sgstRate As Double
                Try
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cessRate As Double
                Try
                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' The final total is the sum of the rounded parts (100 + 9 + 9 = 118 in the
                    ' example) and replaces the amount written from TextEdit8 earlier.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the row, then clears both inputs and hides the flyout only on the
                ' successful path.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
                Exit Sub
            End If
        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
        End Try
    End Sub

End Class
