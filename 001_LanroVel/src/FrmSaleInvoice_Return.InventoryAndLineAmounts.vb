' Records sale-return stock movements in an inventory ledger and computes per-line amounts for the
' return grid. Each ledger method reads the newest ledger row for an item (highest id) and appends
' a new row whose Available is that row's Available adjusted by the return, so the ledger works as
' a running balance. saveinventory posts each grid line's full quantity as a return.
' Saveinventoryfor_edit_time first reverses the lines held in iDeletedDictionary, then posts only
' the change between each line's Quantity and LastQuantity. LeaveOrEditvalueEvent derives a row's
' discount, taxable value, GST split and total.
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Deleted lines are handled first, so their reversal is in the ledger before any remaining
    ''' grid line for the same item reads the latest balance.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim db As New NewsDBMLDataContext
        For Each deletedItem In iDeletedDictionary
            Dim itemid = deletedItem.ItemID
            Dim quantity = deletedItem.ItemQuantity

            ' The newest row by id holds the current balance. An item with no ledger rows gets no
            ' entry at all.
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemid) Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemid)
                    ' A null Available converts to 0. For example, Available 10 and a deleted
                    ' return of 4 give 6, taking back the stock the return had added.
                    .Available = Convert.ToInt32(LastAvailable) - quantity
                    .Type = "Sale Item Return Deleted"
                    .Note = "<color=red>" + quantity.ToString + " Item Returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    .Sold = quantity
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Submitting each entry at once makes it visible to the next lookup, so repeated
                ' items chain their balances.
                db.SubmitChanges()
            End If
        Next

        For i = 0 To GridView1.DataRowCount - 1
            Dim itemid As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(i, colQuantity)

            Dim lastEntry = (From o In db.tblinventoryledgers Where o.Item = Val(itemid) Order By o.id Descending Select o).FirstOrDefault
            ' A blank LastQuantity compares as -1, so a newly added line always passes this test,
            ' while a line whose quantity is unchanged writes nothing.
            If Not lastEntry Is Nothing And GridView1.GetRowCellValue(i, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)), -1, GridView1.GetRowCellValue(i, colLastQuantity)) Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry
                    ' A blank LastQuantity marks a line added during this edit, so its whole
                    ' quantity is booked as a return: Available 10 and Quantity 3 give 13, with
                    ' Sold -3.
                    If IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)) Then
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemid)
                        .Type = "Sale Item Return Again"
                        .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(GridView1.GetRowCellValue(i, colQuantity))
                        .Type = "Sale Item Return"
                        .Sold = -Convert.ToInt32(GridView1.GetRowCellValue(i, colQuantity))
                        .Note = "<color=Red>" + (GridView1.GetRowCellValue(i, colQuantity)).ToString + " Item Sale Retrun From Edit Invoice"
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    Else
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemid)
                        If GridView1.GetRowCellValue(i, colQuantity) < GridView1.GetRowCellValue(i, colLastQuantity) Then
                            .Type = "Sale Item Return"
                            .Note = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))).ToString + "Item Returned"
                            ' Quantity went down. For example, LastQuantity 5 and Quantity 3 take 2
                            ' from Available and record Sold 2.
                            .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Sold = Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            .Type = "Sale Item Return"
                            .Sold = -Convert.ToInt32(Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)) - Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity)))
                            ' Sold must be assigned before this line and the next, because both
                            ' read it back. For example, LastQuantity 3 and Quantity 5 give Sold
                            ' -2, so Available rises by 2.
                            .Note = "<color=Red>" + entry.Sold.ToString + " Item sale from Edit"
                            .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(entry.Sold)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End If
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next

    End Sub
    ''' <summary>
    ''' This ignores LastQuantity and deletions and posts each line's full quantity on every call.
    ''' </summary>
    Public Sub saveinventory()
        Dim db As New NewsDBMLDataContext

        For i = 0 To GridView1.DataRowCount - 1
            Dim itemid As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From o In db.tblinventoryledgers Where o.Item = Val(itemid) Order By o.id Descending Select o).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry

                    .Sold = -Convert.ToInt32(quantity)
                    ' For example, Available 10 and Quantity 3 give Available 13 and Sold -3.
                    ' Lines whose item has no ledger row are skipped.
                    .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(quantity)
                    .Date = Now
                    .Note = "<color=Red>" + Convert.ToInt32(quantity).ToString + " Item Sold"
                    .Type = "Sale Return"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemid)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Recomputes the row's amounts in dependency order. Later steps read back values set by
    ''' earlier SetRowValue calls, so reordering the steps would make them use stale values.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        ' For example, rate 100, quantity 2 and a per-unit discount of 5 give a total discount of
        ' 10 and a taxable value of 190.
        SetRowValue(GridView1, colTaxableValues, GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' A caption that matches the company state selects the SGST and CGST split; any other
        ' caption uses IGST only. The unused amounts are set to 0, so switching state leaves no
        ' stale tax behind.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then ' Sgst 
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS is charged in both branches.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)

        Dim totalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' Continuing the example with SGST and CGST at 9 percent and no CESS, 17.1 plus 17.1 on
        ' 190 gives a total of 224.2.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totalTax)
    End Sub
End Class
