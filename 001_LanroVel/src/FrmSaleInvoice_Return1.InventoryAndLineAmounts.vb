' Records stock movements for a sales-return form in an inventory ledger, and recomputes the
' amounts on the grid's current row. Each ledger write finds the item's newest ledger row, the one
' with the highest id, and uses its Available value as the running balance. It then inserts a new
' row with the adjusted balance and submits after each row. saveinventory adds every grid quantity
' back to stock for a new return. Saveinventoryfor_edit_time first reverses lines listed in
' iDeletedDictionary, then posts only the change between each row's current and last saved
' quantity. LeaveOrEditvalueEvent derives discount, taxable value, the tax split and the total for
' the focused row.
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub Saveinventoryfor_edit_time()
        Dim db As New NewsDBMLDataContext

        'DELETE SECTION........
        For Each deletedItem As DeletedList In iDeletedDictionary
            Dim itemid As Integer = deletedItem.ItemID
            Dim quantity As Integer = deletedItem.ItemQuantity
            ' The newest ledger row for the item holds its running balance; an item with no ledger
            ' history is skipped, so no entry is written for it.
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemid) Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemid)
                    ' Removing a returned line takes its quantity back out of stock: a balance of
                    ' 50 with 3 deleted gives 47. A null Available converts to 0.
                    .Available = Convert.ToInt32(LastAvailable) - quantity
                    .Type = "Sale Item Return Delete"
                    .Note = "<color=red>" & quantity.ToString & " Item Returned Delete"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Submitting inside the loop lets the next latest-entry lookup for the same item
                ' see this balance.
                db.SubmitChanges()
            End If
        Next

        Dim itemidcode As Integer
        For ix As Integer = 0 To GridView1.DataRowCount - 1
            itemidcode = GridView1.GetRowCellValue(ix, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(ix, colQuantity)
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemidcode) Order By i.id Descending Select i).FirstOrDefault
            ' A missing last quantity is compared as -1, so rows added during this edit always
            ' pass. A row whose quantity equals its saved quantity posts nothing.
            If lastEntry IsNot Nothing And GridView1.GetRowCellValue(ix, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(ix, colLastQuantity)), -1, GridView1.GetRowCellValue(ix, colLastQuantity)) Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                ' No saved quantity means the row is new in this edit, so its full quantity goes
                ' into stock: a balance of 20 plus 4 gives 24.
                If IsDBNull(GridView1.GetRowCellValue(ix, colLastQuantity)) Then
                    With entry
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemidcode)
                        .Type = "Sale Item Return Again"
                        .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(GridView1.GetRowCellValue(ix, colQuantity))
                        .Type = "Sale Item Return Again"
                        .Sold = Convert.ToInt32(GridView1.GetRowCellValue(ix, colQuantity))
                        .Note = "<color=gray>" & GridView1.GetRowCellValue(ix, colQuantity).ToString & " Item Sale Return From Edit Invoice"
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With
                Else
                    With entry
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemidcode)
                        ' The quantity is now lower than before, so the difference is taken out of
                        ' stock: last 5, now 2, with a balance of 30, gives 27.
                        If GridView1.GetRowCellValue(ix, colQuantity) < GridView1.GetRowCellValue(ix, colLastQuantity) Then
                            .Type = "Sale Item Returned Edit"
                            .Note = (Convert.ToDouble(GridView1.GetRowCellValue(ix, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(ix, colQuantity)))).ToString & "Item Returned From Edit"
                            .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(GridView1.GetRowCellValue(ix, colLastQuantity) - GridView1.GetRowCellValue(ix, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName

                        Else
                            .Type = "Sale Item Returned Edit"
                            ' The quantity is now higher than before, so the extra amount is
                            ' stored in Sold and then added to stock: last 2, now 5, gives Sold 3
                            ' and moves a balance of 30 to 33. The note and Available below read
                            ' entry.Sold, so Sold must be set first.
                            .Sold = Convert.ToInt32(Convert.ToDouble(GridView1.GetRowCellValue(ix, colQuantity)) - Convert.ToInt32(GridView1.GetRowCellValue(ix, colLastQuantity)))
                            .Note = "<color=gray>" & entry.Sold.ToString & " Item sale Returned from Edit"
                            .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(entry.Sold)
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

    Public Sub saveinventory()
        Dim db As New NewsDBMLDataContext
        Dim itemidcode As Integer
        ' For a new return, each row's quantity is added to the item's latest balance: a balance
        ' of 10 with a quantity of 3 gives 13.
        For ix As Integer = 0 To GridView1.DataRowCount - 1
            itemidcode = GridView1.GetRowCellValue(ix, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(ix, colQuantity)
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemidcode) Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim LastAvailable As Integer? = lastEntry.Available
                Dim entry As New tblinventoryledger
                With entry
                    .Sold = Convert.ToInt32(quantity)
                    .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(quantity)
                    .Date = Now
                    .Note = "<color=gray>" & Convert.ToInt32(quantity).ToString & " Item Sold"
                    .Type = "Sale Return"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemidcode)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                db.SubmitChanges()
            End If
        Next
    End Sub

    Public Sub LeaveOrEditvalueEvent()
        ' The order of these steps matters, because taxable value reads the total discount just
        ' written. For example, a discount of 5 times a quantity of 4 gives 20, and a rate of 100
        ' times 4, minus 20, gives 380.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        ' A caption equal to the company state selects SGST plus CGST, and anything else selects
        ' IGST. The unused side is set to 0 so the total never carries amounts left from the other
        ' branch.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)

        ' Val turns empty cells into 0. For example, 380 at 9% SGST and 9% CGST gives 34.2 each,
        ' so totalTax is 68.4 and the line total is 448.4.
        Dim totalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))


        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totalTax)
    End Sub

End Class
