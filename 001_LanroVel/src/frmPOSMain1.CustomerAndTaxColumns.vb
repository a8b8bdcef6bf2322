' Code behind the sale form's customer picker. Choosing a customer decides whether the grid
' charges CGST and SGST or IGST, by comparing the customer's state with the company's. It also
' copies the customer's tax number and role onto the current invoice and picks a price list for
' the customer or for the customer's group. LookUpColumn reads fields from the row behind a
' lookup's chosen key and is used throughout. Linq_Management_ForNew posts the sale total as a
' debit against the customer's latest ledger balance.
Imports System.IO
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.Linq.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports LanroVel.Workstation

Imports System.ServiceModel

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)

        GridView5.AddNewRow()
        ' The value is written through FocusedRowHandle, so it lands on whichever row AddNewRow
        ' left focused.
        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colItem, 1075)

    End Sub

    
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Child(New New_Business(Mode.NewRow, 0), False)
        ' Reloads the Business table for the current company after Child returns.
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    
    ''' <summary>
    ''' Any failure returns "" instead of throwing: sender not a LookUpEdit, no row for EditValue, a
    ''' missing field, or a DBNull value that can't become a String.
    ''' </summary>
    Public Function LookUpColumn(sender As Object, Field As String) As String
        Try
            Dim look As LookUpEdit = DirectCast(sender, LookUpEdit)
            Dim drv As DataRowView = look.Properties.GetDataSourceRowByKeyValue(look.EditValue)
            Return drv(Field)
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Dim customerLookup = sender
        ' When globalchangenames is False, only the price-list lookup below runs.
        If globalchangenames = True Then


            ' The control's Tag holds the state of the last chosen customer, so the GST columns
            ' are reset only when the state changes, not on every pick. The tax number and role
            ' follow every pick.
            If LookUpColumn(customerLookup, "State") <> Tag Then


                ' The column Tags act as True/False flags: same state turns CGST and SGST on and
                ' IGST off.
                If LookUpColumn(customerLookup, "State") = _CompanyState Then
                    colIGST.Tag = False
                    colIGSTAmt_.Tag = False

                    colSGST.Tag = True
                    colSGSTAmt_.Tag = True

                    colCGST.Tag = True
                    colCGSTAmt_.Tag = True
                Else
                    ' For an out-of-state customer every grid row is removed before IGST is
                    ' flagged on, so items must be entered again.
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

                ' Stored after the flags are set, so the next pick compares against this
                ' customer's state.
                Tag = LookUpColumn(customerLookup, "State")
                ' Moving to the company's state keeps the rows, with the item's CGST and SGST in
                ' place of IGST.
                If Tag = _CompanyState Then
                    For r As Integer = 0 To GridView5.DataRowCount - 1
                        ' Rows whose item is not found in the Item table keep their old tax
                        ' values.
                        Dim itm = DrateNex_OfficeDataSet.Item.FindByid(GridView5.GetRowCellValue(r, colItem))
                        If itm Is Nothing Then Continue For
                        GridView5.SetRowCellValue(r, colIGST, 0)
                        GridView5.SetRowCellValue(r, colCGST, itm("CGST"))
                        GridView5.SetRowCellValue(r, colSGST, itm("SGST"))
                        ' Each row is focused in turn so LeaveOrEditvalueEvent is called with that
                        ' row current.
                        GridView5.FocusedRowHandle = r
                        LeaveOrEditvalueEvent()
                    Next
                End If
            End If
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(customerLookup, "GST Tin"))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(customerLookup, "Role"))
        End If
        

        ' Price list order: newest customer-specific entry (highest ID), else newest entry for the
        ' customer's group, else -1 with CheckEdit1 cleared. A customer with no Group gives "",
        ' Convert.ToInt32 throws, and the empty catch leaves the -1 set just before.
        Try

            Dim l As New DataClasses1DataContext
            Dim List_ = (From j In l.Business_PriceLists
                      Where j.Business_ID = Convert.ToInt32(LookUpEdit1.EditValue) And j.Company_ID = _CompanyCode
                      Order By j.ID Descending
                      Select j).FirstOrDefault

            If Not List_ Is Nothing Then
                LookUpEdit2.EditValue = List_.PriceList_CategoryID
                CheckEdit1.Checked = True
            Else

                LookUpEdit2.EditValue = -1
                CheckEdit1.Checked = False

                Dim List__ = (From j In l.Business_CategoryWisePriceLists
                    Where j.Business_CategoryID = Convert.ToInt32(LookUpColumn(customerLookup, "Group")) And j.Company_ID = _CompanyCode
                    Order By j.ID Descending
                    Select j).FirstOrDefault
                If Not List__ Is Nothing Then
                LookUpEdit2.EditValue = List__.PriceList_CategoryID
                CheckEdit1.Checked = True
                Else
                    LookUpEdit2.EditValue = -1
                    CheckEdit1.Checked = False
              
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

 

   
    

    Public Sub Linq_Management_ForNew()
        Try

            Dim dbb As New DataClasses1DataContext
            Dim listGroup = From i In dbb.Business_Balance_Ledgers _
          Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i

            ' The newest ledger row for this customer holds the balance the new entry builds on.
            Dim dtt = listGroup.FirstOrDefault

            ' With no earlier ledger row, nothing is written.
            If dtt Is Nothing Then

            Else
                Dim lb As New Business_Balance_Ledger
                With lb

                    .Date = DateTime.Now
                    .Type = "Sale Item"
                    .Note = GetTotal(colTotalAmt_).ToString & " Ruppes debit added"
                    ' An empty Invoice_ID takes the number from the bound invoice. Otherwise
                    ' Invoice_ID plus one is formatted with s as the custom format and prefixed
                    ' with _NewSalePrefix.
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", (Invoice_ID.ToString() + 1))
                    End If

                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)

                    .Debit = GetTotal(colTotalAmt_)

                    ' The sale lowers the balance: previous 500 and total 120 give 380.
                    .Closing_Balance = Convert.ToDouble(dtt.Closing_Balance) + (-GetTotal(colTotalAmt_))

                End With

                dbb.Business_Balance_Ledgers.InsertOnSubmit(lb)
                dbb.SubmitChanges()
            End If
        Catch ex As Exception
            ' The message and the stack trace from its last "c" go to Setting\log.txt, and the
            ' error is not rethrown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine + "Pos Linq" + Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

  
End Class
