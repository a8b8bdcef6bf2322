' Writes stock-ledger rows for a sale invoice and recalculates a grid line from a typed total. For
' stock, each item's new Available is its latest ledger row's Available (the highest id) plus or
' minus the quantity moved; an item with no ledger row gets no entry. saveinventory books a new
' invoice's full quantities. Saveinventoryfor_edit_time first returns the lines removed during an
' edit, then books only the change between each line's Quantity and LastQuantity. The two button
' handlers work backwards from a tax-inclusive total to taxable value, discount and tax amounts,
' then commit the focused row with UpdateCurrentRow.
Imports System.Math
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub

    ''' <summary>
    ''' The time stamped on inventory ledger entries.
    ''' </summary>
    Function RTime() As Date
        ' Local clock time; the entries written below set .Date from Now directly.
        Return Now
    End Function

    ''' <summary>
    ''' Two passes against one data context: returns for deleted lines, then quantity changes on the
    ''' remaining lines.
    ''' </summary>
    Sub Saveinventoryfor_edit_time()

        ' Each entry is submitted before the next lookup, so a later row for the same item reads
        ' the entry just written as its latest and chains from it.
        Dim db As New NewsDBMLDataContext
        ' Lines removed from the invoice during the edit; their whole quantity goes back into
        ' stock.
        For Each deletedItem As DeletedList In iDeletedDictionary
            Dim itemId = deletedItem.ItemID
            Dim quantity = deletedItem.ItemQuantity
            Dim lastEntry = (From ii In db.tblinventoryledgers Where ii.Item = Val(itemId) Order By ii.id Descending Select ii).FirstOrDefault
            Dim LastAvailable As Integer?

            ' An item with no ledger history is skipped, so no return is booked for it.
            If Not lastEntry Is Nothing Then
                LastAvailable = lastEntry.Available


                Dim entry As New tblinventoryledger
                With entry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' Convert.ToInt32 turns a null Available into 0. Example: last Available 20
                    ' and 3 returned give 23.
                    .Available = Convert.ToInt32(LastAvailable) + quantity
                    .Type = "Sale Item Return"
                    ' The note opens with a colour tag: red for returns, gray for sales further
                    ' down.
                    .Note = "<color=red>" & quantity.ToString & " Item returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next


        ' Second pass: every line still on the invoice, compared with the quantity it was saved
        ' with.
        For i = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From ii In db.tblinventoryledgers Where ii.Item = Val(itemId) Order By ii.id Descending Select ii).FirstOrDefault
            Dim LastAvailable As Integer?
            ' A null LastQuantity is compared as -1, so a line added in this edit counts as
            ' changed for any non-negative quantity; an unchanged line writes nothing.
            If Not lastEntry Is Nothing And GridView1.GetRowCellValue(i, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)), -1, GridView1.GetRowCellValue(i, colLastQuantity)) Then
                LastAvailable = lastEntry.Available
                Dim entry As New tblinventoryledger
                ' A line with no LastQuantity is new to the invoice, so its whole quantity is
                ' sold.
                If IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)) Then

                    With entry
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        .Type = "Sale Item Again"
                        ' Example: last Available 50 and Quantity 4 give Available 46 and Sold 4.
                        .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(GridView1.GetRowCellValue(i, colQuantity))
                        .Type = "Sale Item"
                        .Sold = Convert.ToInt32(GridView1.GetRowCellValue(i, colQuantity))
                        .Note = "<color=gray>" & GridView1.GetRowCellValue(i, colQuantity).ToString & " Item Sale From Edit Invoice"
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With

                Else

                    With entry
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        ' A lowered quantity returns the difference and leaves Sold unset.
                        ' Example: LastQuantity 10 and Quantity 7 return 3, taking Available from
                        ' 40 to 43.
                        If GridView1.GetRowCellValue(i, colQuantity) < GridView1.GetRowCellValue(i, colLastQuantity) Then
                            .Type = "Sale Item Returned"
                            .Note = Convert.ToDouble(Convert.ToDouble((GridView1.GetRowCellValue(i, colLastQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)))).ToString & "Item Returned"

                            .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            ' Equal quantities never reach here, so this branch is a strict
                            ' increase and only the increase counts as sold.
                            .Type = "Sale Item"

                            ' Convert.ToInt32 rounds the Double difference to the nearest whole
                            ' number. Example: LastQuantity 5 and Quantity 8 give Sold 3, taking
                            ' Available from 30 to 27.
                            .Sold = Convert.ToInt32((Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)) - Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity))))
                            .Note = "<color=gray>" & .Sold.ToString & " Item sale from Edit"
                            .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(.Sold)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End With
                End If

                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next


    End Sub


    ''' <summary>
    ''' Books a new invoice: every line's full quantity is sold from the item's latest Available.
    ''' </summary>
    Sub saveinventory()
        Dim db As New NewsDBMLDataContext
        ' LastQuantity is not consulted, so each call deducts every line's full quantity once
        ' more.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From ii In db.tblinventoryledgers Where ii.Item = Val(itemId) Order By ii.id Descending Select ii).FirstOrDefault
            Dim LastAvailable As Integer?
            If Not lastEntry Is Nothing Then
                LastAvailable = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry
                    .Sold = Convert.ToInt32(quantity)
                    .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(quantity)
                    .Date = Now
                    .Note = "<color=gray>" & Convert.ToInt32(quantity).ToString & " Item Sold"
                    .Type = "Sale"
                    ' With an empty Invoice_ID the number typed in TextEdit1 is used; otherwise
                    ' the prefix is joined to Invoice_ID + 1, formatted through the composite
                    ' format built around s.
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = TextEdit1.Text
                    Else
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                    End If
                    .Item = Val(itemId)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next

    End Sub



    ''' <summary>
    ''' Takes a tax-inclusive line total from TextEdit7 and rebuilds the focused line's taxable
    ''' value, rate, total discount, tax amounts and total from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        Dim enteredAmt As Double
        ' Empty or non-numeric text shows a message and changes nothing.
        If TextEdit7.Text.ToString.Trim = "" OrElse Not Double.TryParse(TextEdit7.Text.ToString, enteredAmt) Then

            MessageBox.Show("Please Enter some value.")

        Else

            Dim View As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = View.GetRow(View.FocusedRowHandle)

            Dim quantity As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")

            ' A zero quantity changes nothing, which also keeps the rate below from dividing by
            ' zero.
            If quantity = "0" Then

            Else

                ' The rounded typed total is written first; it is replaced at the end by the sum
                ' of its parts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

                Dim taxableValue As Double = 0
                Dim rate As Double = 0

                ' The entered total includes all taxes, so dividing by dratenex the summed rates
                ' gives the pre-tax taxable value. For example, a total of 100 with CGST 9 and
                ' SGST 9 gives 100 / 1.18 = 84.745….
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)


                ' Rate is the per-unit price before discount: (per-unit discount × quantity +
                ' taxable value) / quantity. Example: discount 2, quantity 5, taxable 84.75 give
                ' (10 + 84.75) / 5 = 18.95.
                rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)


                ' Stored as fixed-point text; the tax steps below read this stored value back, not
                ' the unrounded variable.
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                SetRowValue(GridView1, col1rate, rate.ToString)
                SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2))

                Try
                    ' Each tax amount is written only when its rate is non-zero. If a step fails,
                    ' a message is shown, the entry box is cleared and no later step runs.
                    If Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then

                        ' Tax amount is taxable value × rate / 100, rounded to 2 places. Example:
                        ' 84.75 at 9 gives 7.6275, stored as 7.63.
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
                    ' The total is rebuilt from the stored parts, so rounding can move it off the
                    ' typed figure. Example: 84.75 + 7.63 + 7.63 = 100.01 for a typed 100. A
                    ' zero-rate tax contributes whatever amount the row already held.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    TextEdit7.Text = ""
                    Exit Sub
                End Try

                ' Commits the edited cells to the row's data source before the entry box is
                ' cleared for the next line.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Takes a line total (TextEdit8) and a quantity (TextEdit9), sets both on the focused line,
    ''' and derives the per-unit discount from the gap between gross value (quantity × 1/Rate) and
    ''' taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' The numeric check runs only after all four text checks pass; text that is not a
            ' number throws and is handled by the outer Catch.
            If Not TextEdit8.Text.Trim = "" And Not TextEdit9.Text.Trim = "" And Not TextEdit8.Text.Trim = "0" And Not TextEdit9.Text.Trim = "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim taxableValue As Double = 0
                ' Rounded to 2 places here, so the stored taxable value and the discount below use
                ' the same figure.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                ' Per-unit discount = (gross − taxable) / quantity. Example: 1/Rate 20 and
                ' quantity 5 give gross 100; a total of 100 at 18% gives taxable 84.75, so the
                ' discount is (100 − 84.75) / 5 = 3.05.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Read back from the row just written: 5 × 3.05 = 15.25.
                Dim totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldiscount)

                Dim igstRate As Double
                ' A failure here clears both boxes without a message, and the later steps and
                ' UpdateCurrentRow still run on the row.
                Try
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If (igstRate) = 0 Then
                    Else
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
                    lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the quantity, discount, taxes and total together, then clears both entry
                ' boxes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else

                MessageBox.Show("Please Enter some value or Zero not allow.")

            End If
        Catch ex As Exception
            ' Failures outside the inner blocks, such as non-numeric text, land here: both boxes
            ' are cleared and the message is shown.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
