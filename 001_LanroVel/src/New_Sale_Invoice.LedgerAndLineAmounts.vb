' Handles the sale invoice form's save path, its per-row GST arithmetic and its row add/delete
' buttons. On save, the column-focus switch first triggers the row recalculation. For a new
' invoice the code then numbers it from the company's last stored invoice, saves inventory, adds a
' balance-ledger entry and saves the form. The form fields s (zero format mask), Invoice_ID,
' OldValue and formMode are shared, so the ledger step depends on the numbering step having run
' first. Deleted rows that carry an invoice code are queued in iDeletedDictionary.
Imports System.Drawing.Printing
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Posts one ledger row for the party in TextEdit2 under the current company and stops when the
    ''' invoice total equals OldValue. A new invoice debits the full total. An edit posts only the
    ''' change: a credit when the total fell, a debit when it rose. Example: last closing 1000,
    ''' OldValue 500, new total 300 gives a credit of 200 and a closing balance of 1200.
    ''' </summary>
    Sub Linq_Management_ForNew()

        Dim db As New DataClasses1DataContext

        If GetTotal(colTotalAmt_) = OldValue Then Exit Sub

        Dim lastBalance = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).[Select](Function(i) i).FirstOrDefault
        ' With no earlier ledger row for this party there is no closing balance to carry forward,
        ' so nothing is posted.
        If lastBalance Is Nothing Then Exit Sub
        Dim entry As New Business_Balance_Ledger
        With entry
            .Date = DateEdit1.DateTime
            .Type = "Sale Item "
            .Note = GetTotal(colTotalAmt_).ToString + " Ruppes debit added"

            If formMode = Mode.EditRow Then
                .Type = "Sale Item Adjust"
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Note = difference.ToString + " Ruppes cleared from sale"

                    .Credit = difference

                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Note = difference.ToString + " Ruppes added from sale"
                    .Debit = difference

                End If

            End If
            If Invoice_ID.ToString = "" Then
                .Doc_No = TextEdit1.Text
            Else

                ' With Option Strict off, the string Invoice_ID plus 1 is numeric addition, and s
                ' zero-pads the result: Invoice_ID "41" with s "00000" gives prefix + "00042".
                .Doc_No = _NewSalePrefix + String.Format("{0:" + s.ToString + "}", Invoice_ID.ToString + 1)

            End If
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)

            If formMode = Mode.NewRow Then .Debit = GetTotal(colTotalAmt_)
            ' A debit lowers the running balance. An edit replaces this value below, because the
            ' early exit guarantees that OldValue and the total differ.
            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + (-GetTotal(colTotalAmt_))


            If formMode = Mode.EditRow Then
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Closing_Balance = lastBalance.Closing_Balance + (difference)

                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Closing_Balance = lastBalance.Closing_Balance + (-difference)

                End If

            End If
            db.Business_Balance_Ledgers.InsertOnSubmit(entry)
            db.SubmitChanges()
        End With
    End Sub

    ''' <summary>
    ''' Moving focus to another column and back commits the open cell editor and fires
    ''' FocusedColumnChanged, so the focused row is recalculated before validation and saving.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate Then


            WaitStart()

            If formMode = Mode.NewRow Then

                Dim db As New DataClasses1DataContext

                ' The next number comes from the company's invoice with the highest id. When there
                ' is none, neither the company counter nor the invoice ID is written here.
                Dim lastInvoice = db.Sale_Invoices.Where(Function(i) i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).[Select](Function(i) i).FirstOrDefault
                ' s is rebuilt as _InvoiceLength zeros and later serves as the numeric format
                ' mask, here and in Linq_Management_ForNew.
                s.Clear()
                For x As Integer = 1 To _InvoiceLength
                    s.Append("0")
                Next
                If lastInvoice IsNot Nothing Then

                    Dim lastInvoiceId = lastInvoice.Invoice_ID
                    ' Strips the prefix to leave the numeric part, which the next two lines
                    ' increment for the company counter and the padded new invoice ID.
                    Invoice_ID = lastInvoiceId.Substring(Convert.ToInt32(_NewSalePrefix.Length))

                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix + String.Format("{0:" + s.ToString + "}", Invoice_ID.ToString + 1))

                End If

            End If

            If formMode = Mode.EditRow Then
                Saveinventoryfor_edit_time()

            Else
                saveinventory()
            End If



            ' Must run after the numbering block, because it reads Invoice_ID and s to build the
            ' ledger document number.
            Linq_Management_ForNew()
            save("")
            WaitStop()


        End If

    End Sub
    ''' <summary>
    ''' Commits the pending cell edit through the same column-focus switch, then hands the button's
    ''' Tag to Msg.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
    ''' <summary>
    ''' Recalculates the focused row. Total discount is the per-unit discount times quantity, and
    ''' taxable value is rate times quantity minus that discount. Example: rate 100, quantity 3,
    ''' discount 5 gives a taxable value of 285. At 9% SGST and 9% CGST that adds 25.65 each, for a
    ''' total of 336.3.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()

        'Row Amount 
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)



        'Amounts
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            ' When the ribbon caption matches the company state, the sale is taxed as SGST plus
            ' CGST and IGST is zeroed. Otherwise only IGST applies.
            SetRowValue(GridView1, colSGSTAmt_, ((GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100))
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)

            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)

            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If


        ' CESS is charged on the taxable value in both cases.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)


        '''Total

        Dim totalTax = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))


        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totalTax)





    End Sub
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()

        GridView1.BestFitColumns()
        ' Posts the recalculated cell values to the data source before focus leaves the row.
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()

    End Sub
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick


        ' The "new" tag adds a row and opens the editor on its first visible column. Any other
        ' button deletes.
        If e.Button.Properties.Tag = "new" Then

            GridView1.AddNewRow()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else

            Dim invoiceId As Integer
            ' An empty invoice code counts as 0, and rows with code 0 are not queued, so only rows
            ' carrying an invoice code reach iDeletedDictionary.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                invoiceId = 0
            Else
                invoiceId = CInt(GridView1.GetFocusedRowCellValue(colInvoiceCode))

            End If
            Dim deletedRow As New DeletedList
            deletedRow.ItemID = GridView1.GetFocusedRowCellValue(colItem)
            deletedRow.ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity)
            deletedRow.InvoicrID = invoiceId
            With deletedRow
                If .InvoicrID <> 0 Then
                    iDeletedDictionary.Add(deletedRow)
                End If
            End With
            ' The queued entry describes the focused row, while this call removes every selected
            ' row.
            GridView1.DeleteSelectedRows()
        End If
    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)

    End Sub
    ''' <summary>
    ''' Late-bound on s, which here hides the form's s field, and reads the named column from the
    ''' focused row of the lookup's popup grid.
    ''' </summary>
    Function GetFromSearchLookup(s As Object, col As String)

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)

    End Function

End Class
