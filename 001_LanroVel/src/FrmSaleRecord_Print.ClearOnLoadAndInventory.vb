Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Background loader started by Load. On the UI thread it does what the clear button does:
    ''' today's date, no filters, and the grid loaded.
    ''' </summary>
    Private Sub ClearOnUiThread()
        Invoke(Sub() SimpleButton3_Click(Nothing, Nothing))
    End Sub

    ''' <summary>
    ''' Writes one "Sale" inventory ledger entry per item line of the focused invoice, subtracting
    ''' its quantity from the item's latest balance, as the sale invoice editor does. An item with
    ''' no ledger row gets no entry.
    ''' </summary>
    Sub saveinventory()
        Dim db As New DataClasses1DataContext
        Dim _DB_Purchase As New NewsDBMLDataContext
        Dim InvoiceCode As Integer = Val(GetRowValue(GridView1, colid))
        For Each line As Sale_Invoice_Item_List In (From l In db.Sale_Invoice_Item_Lists Where l.Invoice_Code = InvoiceCode Select l).ToList
            Dim TempItem As Integer = Val(line.Item)
            Dim TempQuantity As Integer = Convert.ToInt32(line.Quantity)
            Dim lastStock = (From ii In _DB_Purchase.tblinventoryledgers Where ii.Item = TempItem Order By ii.id Descending Select ii).FirstOrDefault
            If Not lastStock Is Nothing Then
                Dim stockEntry As New tblinventoryledger
                With stockEntry
                    .Sold = TempQuantity
                    .Available = Convert.ToInt32(lastStock.Available) - TempQuantity
                    .Date = Now
                    .Note = "<color=gray>" & TempQuantity.ToString & " Item Sold"
                    .Type = "Sale"
                    .Doc_No = Convert.ToString(GetRowValue(GridView1, colInvoiceID))
                    .Item = TempItem
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                _DB_Purchase.tblinventoryledgers.InsertOnSubmit(stockEntry)
                _DB_Purchase.SubmitChanges()
            End If
        Next
    End Sub

End Class
