' Handles two invoice edits: posting a reversing credit to the business balance ledger when an
' invoice is deleted, and rebuilding the focused grid row's figures from a tax-inclusive total
' typed by the user. The ledger routine reads the grid total through GetTotal, so it must run
' while the invoice rows are still loaded. The button handler writes the focused row in a fixed
' order (taxable value, rate, discount, tax amounts, total), because later steps read back cells
' that earlier steps wrote.
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel


Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '*********** deleting business balance from reports
    Private Sub deletingbusinessbalance()

        Dim db As New DataClasses1DataContext

        Dim lastBalance As Business_Balance_Ledger
        ' Takes the newest ledger row (highest id) for this party and company; Val turns a blank
        ' or non-numeric party value into 0.
        lastBalance = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

        ' With no earlier ledger row there is no balance to carry forward, so nothing is inserted.
        If lastBalance Is Nothing Then

        Else

            Dim entry As New Business_Balance_Ledger
            With entry

                .Date = DateEdit1.DateTime
                .Type = "Sale Invoice Deleted"
                .Note = GetTotal(colTotalAmt_).ToString() & " Credit added via deleted invoice"
                .Credit = GetTotal(colTotalAmt_)
                .Doc_No = TextEdit1.Text
                .Company_Code = _CompanyCode
                .Identy = Val(TextEdit2.EditValue)
                ' Carries the running balance forward, e.g. a previous closing balance of 500 and
                ' an invoice total of 120 give 620.
                .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + GetTotal(colTotalAmt_)

            End With
            ' The new row is written only when SubmitChanges runs on the next line.
            db.Business_Balance_Ledgers.InsertOnSubmit(entry)
            db.SubmitChanges()

        End If


    End Sub
    '*********** deleting business balance from reports

    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        Dim enteredAmt As Double
        ' Rejects blank or non-numeric input before any cell is changed.
        If TextEdit7.Text.ToString.Trim = "" OrElse Not Double.TryParse(TextEdit7.Text.ToString, enteredAmt) Then

            MessageBox.Show("Please Enter some value.")

        Else

            Dim View As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = View.GetRow(View.FocusedRowHandle)

            Dim quantity As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")

            ' A zero quantity skips the whole rebuild, which also keeps the rate division below
            ' from dividing by zero.
            If quantity = "0" Then

            Else

                ' This rounded total is provisional; the final step replaces it with the sum of
                ' the rebuilt parts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

                Dim taxableValue As Double = 0
                Dim rate As Double = 0

                ' The entered total includes all taxes, so dividing by dratenex the summed rates
                ' gives the pre-tax taxable value. For example, a total of 100 with CGST 9 and
                ' SGST 9 gives 100 / 1.18 = 84.745….
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)


                ' Gives the unit rate before discount, found as (per-unit discount × quantity +
                ' taxable value) / quantity, e.g. discount 5, quantity 2 and taxable value 90 give
                ' (10 + 90) / 2 = 50.
                rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)


                ' Stored with two decimals; the tax steps below read this cell rather than the
                ' unrounded variable, so it must be set first.
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                SetRowValue(GridView1, col1rate, rate.ToString)
                ' Total discount is quantity × per-unit discount, e.g. 2 × 5 = 10.
                SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2))

                Try
                    ' Each tax amount is written only when its rate is non-zero. If a step fails,
                    ' a message is shown, the entry box is cleared and no later step runs.
                    If Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then

                        ' Tax amount is taxable value × rate / 100, e.g. 100 at 18 gives 18.
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))

                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try
                Try
                    If Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))

                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try

                Try
                    If Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try

                Try
                    If Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try


                Try
                    ' Sums the stored parts, so the result can miss the typed total by a cent: 100
                    ' with CGST 9 and SGST 9 gives 84.75 + 7.63 + 7.63 = 100.01. Tax cells whose
                    ' rate is zero are not written above and are summed at whatever value they
                    ' already hold.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try

                ' Commits the edited cells of the focused row to its data source.
                GridView1.UpdateCurrentRow()
                ' Clears the entry box so the next row starts empty.
                TextEdit7.Text = ""
            End If
        End If

    End Sub
End Class
