' Handles the POS screen's quick settings and table selection. Two check boxes store a "1"/"0"
' flag through setreg, and ChkISPaid writes the company's IsPaid flag to the database. Picking a
' table sets the table, its type and the order type; when GblType is "table", any held order is
' reloaded from Parks and Park_List1 into GridView5 row by row. SimpleButton26_Click numbers the
' next sale invoice from the company's latest one, then either calls the inventory, staff and
' payment save routines or opens the payment panel, and calls save in both cases. Each handler
' catches its own errors and appends them to Setting\log.txt.
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.IO
Imports System.Web
Imports DevExpress.XtraEditors

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region ""
    ''' <summary>
    ''' Writes the check state as "1" or "0" under regposQuickCust for _ProductName on every change,
    ''' including changes made from code.
    ''' </summary>
    Private Sub ChkQuickCust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkQuickCust.CheckedChanged
        Try
            If ChkQuickCust.Checked = True Then
                setreg(_ProductName, "regposQuickCust", "1")
            Else
                setreg(_ProductName, "regposQuickCust", "0")
            End If
        Catch ex As Exception
            ' The log entry holds the handler name, the message and the stack trace from its last
            ' "c" onward; every catch in this file uses this pattern.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkQuickCust.CheckedChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Same "1"/"0" flag pattern as ChkQuickCust, stored under regposKotPrint.
    ''' </summary>
    Private Sub ChkKotPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkKotPrint.CheckedChanged
        Try
            If ChkKotPrint.Checked = True Then
                setreg(_ProductName, "regposKotPrint", "1")
            Else
                setreg(_ProductName, "regposKotPrint", "0")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkKotPrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton25.Click
        Try
            Dim frm As New FrmTableDisplay
            ' The code after Child reads GblTableId, GblTableName and GblType, so it depends on
            ' the table picker having set them by the time Child returns.
            Child(frm, False)
            Me.cmdTable.EditValue = GblTableId

            Dim db As New NewsDBMLDataContext
            Dim obj As tblTable_Master
            ' For an Integer, Nothing compares as 0, so the table type lookup is skipped when no
            ' table id is set.
            If Convert.ToInt32(GblTableId) <> Nothing Then
                ' Both name and id must match; with no match CmbType keeps its previous selection.
                obj = (From i In db.tblTable_Masters Where i.Table_Name = GblTableName And i.Table_ID = Convert.ToInt32(GblTableId)).FirstOrDefault
                If obj IsNot Nothing Then
                    Me.CmbType.SelectedItem = obj.Type
                End If
            End If
            Try
                ' Only the "table" order type, in any letter case, looks for a held order; any
                ' other type just sets CmbOrderType and returns.
                If GblType.ToLower = "table" Then

                    Dim s As New DataClasses1DataContext
                    ' When no held order matches this table, order type and company, myobj is
                    ' Nothing: a held order loaded before is taken off the bill, items entered
                    ' for the new order stay, and the order type is set. Table_ID is
                    ' cast to Double? so it can be compared with Val of the lookup value.
                    Dim myobj As Park = (From i In s.Parks Where ((CType(i.Table_ID, Double?) = Val(Me.cmdTable.EditValue)) And i.OrderType = GblType And i.Company_Code = _CompanyCode) Select i).FirstOrDefault
                    If myobj IsNot Nothing Then
                        ' Invoice_No1 records which held order is on the bill, so a later table
                        ' with no held order knows to clear it.
                        Invoice_No1 = myobj.Invoice_ID
                        Dim dtNew = From i As Park_List1 In s.Park_List1s
                                Where i.Invoice_Code = myobj.Invoice_ID And i.Company_Code = _CompanyCode
                                Select i

                        If dtNew Is Nothing Then Exit Sub
                        ' The current items are cleared so the held items replace what was on the
                        ' bill instead of being added to it.
                        Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()

                        For Each row In dtNew
                            ' Each held item becomes a new grid row. Quantity fills both the
                            ' quantity and weight columns, Taxable_Values fills both the taxable
                            ' and without-GST totals, and Saving fills both the without-GST rate
                            ' and stablerate.
                            Me.GridView5.AddNewRow()
                            SetRowValue(Me.GridView5, Me.colItem, row.Item)
                            SetRowValue(Me.GridView5, Me.colType, row.Type)
                            SetRowValue(Me.GridView5, Me.colWithoutGSTRate_New, row.Saving)
                            SetRowValue(Me.GridView5, Me.GridColumn1, row.HSN_SAC)
                            SetRowValue(Me.GridView5, Me.colQuantity, row.Quantity)
                            SetRowValue(Me.GridView5, Me.colposweight, row.Quantity)
                            SetRowValue(Me.GridView5, Me.GridColumn2, row._1_Rate)
                            SetRowValue(Me.GridView5, Me.GridColumn3, row._1_Discount)
                            SetRowValue(Me.GridView5, Me.colTotalDiscount, row.Total_Discount)
                            SetRowValue(Me.GridView5, Me.colTaxableValues, row.Taxable_Values)
                            SetRowValue(Me.GridView5, Me.colwithoutGSTTotal, row.Taxable_Values)
                            SetRowValue(Me.GridView5, Me.colTotalAmt_, row.Total_Amt_)
                            SetRowValue(Me.GridView5, Me.colCGST, row.CGST)
                            SetRowValue(Me.GridView5, Me.colCGSTAmt_, row.CGST_Amt_)
                            SetRowValue(Me.GridView5, Me.colSGST, row.SGST)
                            SetRowValue(Me.GridView5, Me.colSGSTAmt_, row.SGST_Amt_)
                            SetRowValue(Me.GridView5, Me.colIGST, row.IGST)
                            SetRowValue(Me.GridView5, Me.colIGSTAmt_, row.IGST_Amt_)
                            SetRowValue(Me.GridView5, Me.colCESS, row.CESS)
                            SetRowValue(Me.GridView5, Me.colCESSAmt_, row.CESS_Amt_)
                            SetRowValue(Me.GridView5, Me.colweightfrommachine, True)
                            SetRowValue(Me.GridView5, Me.stablerate, row.Saving)
                            SetRowValue(Me.GridView5, Me.colmesure, row.mesure)
                            SetRowValue(Me.GridView5, Me.ColKot_No, row.Kot_No)
                            SetRowValue(Me.GridView5, Me.colInvoiceCode, row.Invoice_Code)
                            SetRowValue(Me.GridView5, Me.ColRemark, row.Remark)
                            ' LeaveOrEditvalueEvent, UpdateCurrentRow, rr and gettingoverallvalues
                            ' run after every row, so totals are recomputed once per item, not
                            ' once at the end.
                            LeaveOrEditvalueEvent()
                            Me.GridView5.UpdateCurrentRow()
                            rr()
                            gettingoverallvalues()
                        Next

                        ' Header fields are taken from the held order only after all items are
                        ' loaded, and the handler then returns so CmbOrderType is not overwritten
                        ' with GblType.
                        Me.cmbSales.EditValue = myobj.Salesman_ID
                        Me.cmdTable.EditValue = myobj.Table_ID
                        Me.CmbOrderType.Text = myobj.OrderType
                        Me.CmbCaptain.EditValue = myobj.Captain_ID
                        Me.CmbWaiter.EditValue = myobj.Waiter_Id
                        Me.LookUpEdit1.EditValue = myobj.Business_Name

                        Exit Sub
                    Else
                        If Invoice_No1 <> "" Then
                            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                            Invoice_No1 = ""
                        End If
                        Me.CmbOrderType.Text = GblType
                    End If

                Else
                    Me.CmbOrderType.Text = GblType
                    Exit Sub
                End If


            Catch ex As Exception
                ' The inner and outer catches log the same "POS Parkes btnUnparkandDel" label, so
                ' the log does not show which block failed.
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    Private Sub SimpleButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' DataRowCount is used as a Boolean, so nothing happens when TileView3 has no rows.
            If TileView3.DataRowCount Then

                Dim dbNew As New DataClasses1DataContext
                ' "Latest" means the highest id for this company, not the highest Invoice_ID text.
                Dim InvoiceSales As Sale_Invoice = (From i In dbNew.Sale_Invoices
                                       Where i.Company_Code = _CompanyCode
                                       Select i
                                       Order By i.id Descending).FirstOrDefault
                s.Clear()
                ' s becomes a run of _InvoiceLength zeros used as the number format; for example,
                ' _InvoiceLength 5 gives the pattern 00000.
                For i As Integer = 1 To _InvoiceLength
                    s.Append("0")
                Next
                If InvoiceSales IsNot Nothing Then
                    Dim tmpInvoice As String = InvoiceSales.Invoice_ID
                    ' The number is whatever follows _NewSalePrefix. With prefix INV and last
                    ' invoice INV00042, Invoice_ID is 42, New Sale Last becomes 43 and the new
                    ' Invoice ID is INV00043. When the company has no invoice yet, neither binding
                    ' is set.
                    Invoice_ID = CInt(tmpInvoice.Substring(Convert.ToInt32(_NewSalePrefix.Length)))

                    SetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Sale Last", CDbl(Invoice_ID.ToString) + 1)
                    SetCurrentRowValueViaBinding(Me.SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & s.ToString & "}", (CDbl(Invoice_ID.ToString) + 1)))
                End If
                ' When ChkISPaid is clear, this handler calls neither the inventory, staff and
                ' payment saves nor the payment panel.
                If ChkISPaid.Checked = True Then
                    If ChkPayOption.Checked = False Then
                        saveinventory()
                        Linq_Management_ForNew()
                        Save_StaffMaster()
                        Save_PaymentOption()
                    Else
                        ' With the payment option on, the amount from LabelControl10 and the
                        ' discount from LabelControl12 (0 when blank) go to the payment panel
                        ' instead of saving the payment directly.
                        Gbl_Amount = CDbl(LabelControl10.Text)
                        dtDetail = PayDetailTable()
                        GridControl4.DataSource = dtDetail
                        Me.lblDiscount.Text = CStr(IIf(LabelControl12.Text <> "", LabelControl12.Text, 0.0))
                        Me.PnlPaymentOption.BringToFront()
                        Me.PnlPaymentOption.Visible = True
                    End If
                End If
                ' save runs in every branch, whether or not the company is paid, and even
                ' when the payment panel has only just been opened.
                save()
                SimpleButton9_Click(Nothing, Nothing)
                rr()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton26_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Stores the ChkISPaid state as the company's IsPaid; SimpleButton26_Click reads the same box
    ''' to choose between saving directly and showing the payment panel.
    ''' </summary>
    Private Sub CheckEdit2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkISPaid.CheckedChanged
        Try
            Dim db As New DataClasses1DataContext
            ' Item(0) throws when no company has id _CompanyCode; the catch logs it and IsPaid is
            ' not saved.
            Dim myobj = (From i In db.Companies Where i.id = _CompanyCode).ToList.Item(0)
            With myobj
                .IsPaid = ChkISPaid.Checked
            End With
            db.SubmitChanges()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Company Ispaid?" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton26.Click
        Try
            ' When no table type is selected, the click does nothing and shows no message.
            If Me.CmbType.SelectedItem <> "" Then
                ' A table must be picked (GblTableId not 0) before its type can be changed;
                ' otherwise the warning is shown.
                If GblTableId <> 0 Then
                    ' The current type is copied to lblOldType before PnlTableType is shown and
                    ' ComboBoxEdit3 gets focus.
                    lblOldType.Text = CStr(CmbType.SelectedItem)
                    Me.PnlTableType.Visible = True
                    Me.PnlTableType.BringToFront()
                    Me.ComboBoxEdit3.Focus()
                Else
                    XtraMessageBox.Show("Please Select Table Type!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton26_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region


End Class
