' Handles the customer side of the sale screen: adding customers, reacting to a customer choice,
' and posting the sale's debit to the customer's balance ledger. When a customer is chosen in
' LookUpEdit1, LookUpColumn reads fields from that customer's lookup row. The customer's state is
' compared with _CompanyState to switch the grid between intra-state CGST/SGST and inter-state
' IGST. GST Tin and Role are copied onto the current invoice row, and a price list is picked.
' Me.Tag keeps the last customer's state, so the tax switch runs only when the state changes.
Imports System.IO
Imports DevExpress.XtraEditors
Imports LanroVel.Workstation.RestaurantServices
Imports System.Web
Imports System.ServiceModel
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports LanroVel.Workstation.KOTWithApp
Imports DevExpress.XtraRichEdit

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Appends a grid row and puts item id 1075 into its item cell. AddNewRow focuses the new row,
    ''' so FocusedRowHandle points at it.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)

        GridView5.AddNewRow()
        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colItem, 1075)
    End Sub
    ''' <summary>
    ''' Opens either the quick or the full new-customer form, then refills the company's Business
    ''' table so the customer lookup reads the table again.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If ChkQuickCust.Checked Then
            Child(New FrmQuickBusinessSave, False)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
        Else
            Child(New New_Business(Mode.NewRow, 0), False)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
        End If

    End Sub
    ''' <summary>
    ''' Returns Field from the data row behind the lookup's current key. Any failure gives an empty
    ''' string, so callers compare against "" instead of catching. Failures include a sender that is
    ''' not a LookUpEdit, no row for the key, or a null field.
    ''' </summary>
    Public Function LookUpColumn(sender As Object, Field As String) As String

        Try
            Dim Lookup As DevExpress.XtraEditors.LookUpEdit = DirectCast(sender, DevExpress.XtraEditors.LookUpEdit)

            Dim DRV As DataRowView = CType(Lookup.Properties.GetDataSourceRowByKeyValue(Lookup.EditValue), DataRowView)

            Return DRV(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If globalchangenames Then

            ' Me.Tag holds the previous customer's state, so choosing another customer in the same
            ' state leaves the grid and tax columns as they are.
            If LookUpColumn(sender, "State") <> Me.Tag Then
                If LookUpColumn(sender, "State") = _CompanyState Then
                    ' The column Tags flag which tax columns apply: intra-state sales use CGST and
                    ' SGST, and inter-state sales use IGST.
                    colIGST.Tag = False
                    colIGSTAmt_.Tag = False
                    colSGST.Tag = True
                    colSGSTAmt_.Tag = True
                    colCGST.Tag = True
                    colCGSTAmt_.Tag = True
                Else
                    ' Moving to an inter-state customer clears every row, so no row keeps
                    ' CGST/SGST values beside IGST. Moving back to an intra-state customer keeps
                    ' the rows, with the item's CGST and SGST in place of IGST (below).
                    GridView5.SelectAll()
                    GridView5.DeleteSelectedRows()
                    rr()
                    colIGST.Tag = True
                    colIGSTAmt_.Tag = True
                    colSGST.Tag = False
                    colSGSTAmt_.Tag = False
                    colCGST.Tag = False
                    colCGSTAmt_.Tag = False
                End If
                Me.Tag = LookUpColumn(sender, "State")
                If Me.Tag = _CompanyState Then
                    ' Only rows kept from an inter-state customer reach here. Each row gets IGST
                    ' zeroed and CGST/SGST copied from its item record. A row whose item is not
                    ' found keeps its old values.
                    For r As Integer = 0 To GridView5.DataRowCount - 1
                        Dim itm = DrateNex_OfficeDataSet.Item.FindByid(GridView5.GetRowCellValue(r, colItem))
                        If itm Is Nothing Then Continue For
                        GridView5.SetRowCellValue(r, colIGST, 0)
                        GridView5.SetRowCellValue(r, colCGST, itm("CGST"))
                        GridView5.SetRowCellValue(r, colSGST, itm("SGST"))
                        GridView5.FocusedRowHandle = r
                        LeaveOrEditvalueEvent()
                    Next
                End If
            End If
            ' These two fields are copied on every customer change, whether or not the state
            ' changed.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))

            Try
                Dim ctx As New DataClasses1DataContext()
                ' The newest (highest ID) customer-specific price list wins. Otherwise the newest
                ' list for the customer's Group is used. Otherwise LookUpEdit2 gets -1 and
                ' CheckEdit1 is cleared.
                Dim PriceList_Category = (From j In ctx.Business_PriceLists
                Where (j.Business_ID = Convert.ToInt32(LookUpEdit1.EditValue) And j.Company_ID = _CompanyCode)
                Order By j.ID Descending Select j).FirstOrDefault
                If PriceList_Category IsNot Nothing Then
                    LookUpEdit2.EditValue = PriceList_Category.PriceList_CategoryID
                    CheckEdit1.Checked = True
                Else
                    LookUpEdit2.EditValue = -1
                    CheckEdit1.Checked = False
                    ' An empty Group makes LookUpColumn return "", so Convert.ToInt32 throws. The
                    ' empty Catch then leaves the -1 and unchecked values set just above.
                    Dim PriceList_Category1 = (From j In ctx.Business_CategoryWisePriceLists
                    Where (j.Business_CategoryID = Convert.ToInt32(LookUpColumn(sender, "Group")) And j.Company_ID = _CompanyCode)
                    Order By j.ID Descending Select j).FirstOrDefault
                    If PriceList_Category1 IsNot Nothing Then
                        LookUpEdit2.EditValue = PriceList_Category1.PriceList_CategoryID
                        CheckEdit1.Checked = True
                    Else
                        LookUpEdit2.EditValue = -1
                        CheckEdit1.Checked = False
                    End If
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Passes this form's customer lookup, total column, invoice number, number format and invoice
    ''' binding to the shared overload.
    ''' </summary>
    Public Sub Linq_Management_ForNew()
        Linq_Management_ForNew(LookUpEdit1, colTotalAmt_, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub
    Friend Shared Sub Linq_Management_ForNew(LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit, colTotalAmt_ As DevExpress.XtraGrid.Columns.GridColumn, Invoice_ID As Integer, s As System.Text.StringBuilder, SaleInvoiceBindingSource As BindingSource)

        Try
            Dim ctx As New DataClasses1DataContext()
            ' The customer's newest ledger row carries the running balance. Without such a row,
            ' nothing is posted.
            Dim infor = (From i In ctx.Business_Balance_Ledgers
            Where (i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode)
            Order By i.id Descending Select i).FirstOrDefault()
            If infor IsNot Nothing Then
                ' The sale is a debit that lowers the balance: a previous closing balance of 500
                ' and a grid total of 120 give 380. Doc_No is the prefix plus Invoice_ID + 1
                ' formatted with s. For example, 41 with s holding 0000 gives 0042.
                Dim infos As New Business_Balance_Ledger With {
                    .Date = Date.Now(),
                    .Type = "Sale Item",
                    .Note = GetTotal(colTotalAmt_).ToString & " Ruppes debit added",
                    .Doc_No = If(Invoice_ID.ToString = "", CStr(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")), _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString + 1))),
                    .Company_Code = _CompanyCode,
                    .Identy = Val(LookUpEdit1.EditValue),
                    .Debit = GetTotal(colTotalAmt_),
                    .Closing_Balance = Convert.ToDouble(infor.Closing_Balance) + -(GetTotal(colTotalAmt_))
                }
                ctx.Business_Balance_Ledgers.InsertOnSubmit(infos)
                ctx.SubmitChanges()
            End If
        Catch ex As Exception
            ' Any failure is appended to Setting\log.txt under the startup folder, with a "Pos
            ' Linq" header, the message, and the stack trace from its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Linq" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
