' Records stock movements in an inventory ledger when a sale invoice is saved, and handles the
' form's save and message buttons. Each ledger row stores a running Available balance. That
' balance is taken from the item's newest ledger entry (highest id), then raised or lowered by the
' quantity moved. On save, a new invoice first takes its number from the company's last stored
' invoice. Then either the new-invoice or the edit ledger routine runs, followed by
' Linq_Management_ForNew and save. Items with no earlier ledger entry get no new ledger row.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraBars.Ribbon
Imports System.Drawing.Printing
Imports System.Text
Imports LanroVel.Form_Menu
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Ledger update for an edited invoice. It first returns every item in iDeletedDictionary to
    ''' stock, then posts only the change between each grid row's current quantity and its
    ''' colLastQuantity.
    ''' </summary>
    Sub Saveinventoryfor_edit_time()

        Dim db As New NewsDBMLDataContext
        For Each deletedItem As DeletedList In iDeletedDictionary
            Dim itemId = deletedItem.ItemID
            Dim quantity = deletedItem.ItemQuantity
            ' The newest entry by id holds the item's current running balance, so the new row
            ' continues from it.
            Dim lastEntry = (From ii In db.tblinventoryledgers Where ii.Item = Val(itemId) Order By ii.id Descending Select ii).FirstOrDefault
            Dim LastAvailable As Integer?

            ' Items without any ledger history are skipped entirely; this routine never opens a
            ' balance.
            If Not lastEntry Is Nothing Then
                LastAvailable = lastEntry.Available


                Dim entry As New tblinventoryledger
                With entry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' Example: last Available 10 and a deleted line of 3 gives Available 13.
                    .Available = Convert.ToInt32(LastAvailable) + quantity
                    .Type = "Sale Item Return"
                    .Note = "<color=red>" & quantity.ToString & " Item returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Submitting per entry lets a later lookup for the same item see this row, so
                ' repeated items chain their balances.
                db.SubmitChanges()
            End If
        Next


        For i = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Integer = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From ii In db.tblinventoryledgers Where ii.Item = Val(itemId) Order By ii.id Descending Select ii).FirstOrDefault
            Dim LastAvailable As Integer?
            ' A DBNull previous quantity is compared as -1, so rows added during this edit
            ' normally pass. Rows whose quantity is unchanged write nothing.
            If Not lastEntry Is Nothing And GridView1.GetRowCellValue(i, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)), -1, GridView1.GetRowCellValue(i, colLastQuantity)) Then
                LastAvailable = lastEntry.Available
                Dim entry As New tblinventoryledger
                ' A row with no previous quantity is new to the invoice, so its whole quantity is
                ' posted as a sale.
                If IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)) Then

                    With entry
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        .Type = "Sale Item Again"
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
                        ' A lower quantity is a partial return. Example: last 5, now 3, Available
                        ' 20 gives a return of 2 and Available 22.
                        If GridView1.GetRowCellValue(i, colQuantity) < GridView1.GetRowCellValue(i, colLastQuantity) Then
                            .Type = "Sale Item Returned"
                            .Note = Convert.ToDouble(Convert.ToDouble((GridView1.GetRowCellValue(i, colLastQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)))).ToString & "Item Returned"

                            .Available = Convert.ToInt32(LastAvailable) + Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            ' A higher quantity sells only the extra. Example: last 3, now 5,
                            ' Available 20 gives Sold 2 and Available 18.
                            .Type = "Sale Item"

                            .Sold = Convert.ToInt32((Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)) - Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity))))
                            .Note = "<color=gray>" & .Sold.ToString & " Item sale from Edit"
                            .Available = Convert.ToInt32(LastAvailable) - Convert.ToInt32(.Sold)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End With
                End If

                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Same per-row submit, so a second row for the same item builds on this balance.
                db.SubmitChanges()
            End If
        Next


    End Sub


    ''' <summary>
    ''' Ledger update for a new invoice: each grid row deducts its full quantity from the item's
    ''' last balance.
    ''' </summary>
    Sub saveinventory()
        Dim db As New NewsDBMLDataContext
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
                    ' With no earlier invoice, the number typed in TextEdit1 is used. Otherwise
                    ' the number is rebuilt as the click handler set it: prefix plus the previous
                    ' number plus one, padded by the zero format in s. Example: prefix "SI", s
                    ' "0000" and Invoice_ID "0041" give "SI0042".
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


    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus between columns posts a cell still being edited to its row before
        ' validation and saving.
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate = True Then
            WaitStart()
            ' Only new invoices take a fresh number; edited invoices keep theirs.
            If formMode = Mode.NewRow Then

                Dim db As New DataClasses1DataContext

                ' The company's newest invoice by id supplies the last used number.
                Dim lastInvoice As Sale_Invoice = (From i In db.Sale_Invoices Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault
                ' Builds a format of _InvoiceLength zeros so numbers are left-padded to that
                ' width.
                For i As Integer = 1 To _InvoiceLength
                    s.Append("0")
                Next

                If Not lastInvoice Is Nothing Then
                    Dim lastInvoiceId As String = lastInvoice.Invoice_ID
                    ' Drops the prefix, leaving only the numeric part of the last invoice number.
                    Invoice_ID = lastInvoiceId.Substring(Convert.ToInt32(_NewSalePrefix.Length))
                    ' Writes the next number to the company's last-number field and the new
                    ' invoice ID to the current invoice row.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString) + 1))
                End If
            End If

            ' The ledger is written before save; the edit path relies on colLastQuantity still
            ' holding the previously saved quantities.
            If formMode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Reassigning the focused row and toggling columns posts any pending cell edit before Msg
        ' is called with the button's Tag.
        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub



    ''' <summary>
    ''' Same edit-posting step as the other message button, then Msg receives this button's Tag.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
End Class
