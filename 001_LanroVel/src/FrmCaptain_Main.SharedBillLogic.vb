Imports System.IO
Imports DevExpress.XtraGrid.Columns

''' <summary>
''' The bill logic the captain screen shares with frmPOSMain: each member hands the captain's own
''' grid, columns and labels to frmPOSMain's shared code. The footer has no quantity or discount
''' total label here, so those totals go to labels that are not shown.
''' </summary>
Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Holds the name of the item group pressed in TileView2.
    ''' </summary>
    Class v
        Public bdm As String
    End Class

    Public Function GetTotal(col As GridColumn)
        Return frmPOSMain.GetTotal(col)
    End Function

    Public Sub rr()
        frmPOSMain.rr(New Label, New Label, LabelControl8, LabelControl1, colQuantity, colTotalDiscount, colTotalAmt_, colIGSTAmt_, colSGSTAmt_, colCGSTAmt_, colCESSAmt_)
    End Sub

    Public Sub LeaveOrEditvalueEvent()
        frmPOSMain.LeaveOrEditvalueEvent(GridView5, colTotalDiscount, GridColumn3, colQuantity, GridColumn2, colTaxableValues, colwithoutGSTTotal, colWithoutGSTRate_New, colWithoutGSTDiscount, stablerate, colIGST, colCGST, colSGST, colCESS, colB2cTaxable, colCompanyCode, colSGSTAmt_, colCGSTAmt_, colIGSTAmt_, colCESSAmt_, colTotalAmt_, colGSTDiscount, Me.Tag, AddressOf rr)
    End Sub

    Sub gettingoverallvalues()
        frmPOSMain.gettingoverallvalues(New Label, LabelControl8, LabelControl12, LabelControl10, SaleInvoiceBindingSource)
    End Sub

    Private Sub Get_KotNo()
        frmPOSMain.Get_KotNo(lblKotNo)
    End Sub

    Function GETCODE()
        Return frmPOSMain.GETCODE(CompanyBindingSource)
    End Function

    Function GETCODE_Park()
        Return frmPOSMain.GETCODE_Park(CompanyBindingSource)
    End Function

    Public Sub Linq_Management_ForNew()
        frmPOSMain.Linq_Management_ForNew(LookUpEdit1, colTotalAmt_, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub

    Sub Save_StaffMaster()
        frmPOSMain.Save_StaffMaster(RadioGroup2, LabelControl10, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub

    Sub Save_PaymentOption()
        frmPOSMain.Save_PaymentOption(RadioGroup2, LabelControl10, LookUpEdit1, Invoice_ID, s, SaleInvoiceBindingSource, AddressOf GETCODE_Receipt)
    End Sub

    Sub saveinventory()
        frmPOSMain.saveinventory(GridView5, colItem, colQuantity, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub

    ''' <summary>
    ''' Enter in the item search adds the found item, as a tap on its tile does.
    ''' </summary>
    Public Sub jigar()
        frmPOSMain.jigar(TileView1, GridLookUpEdit1, Sub() TileView1_ItemPress(Nothing, Nothing), New DevExpress.XtraEditors.TextEdit)
    End Sub

    ''' <summary>
    ''' Shows the KOT numbers of the current table and order type as tiles (SqlDataSource4: company
    ''' code, table id, order type).
    ''' </summary>
    Public Sub FillKotData()
        Try
            SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            CType(SqlDataSource4.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = GlobalModule._CompanyCode
            CType(SqlDataSource4.Queries(0).Parameters(1), DevExpress.DataAccess.Sql.QueryParameter).Value = GlobalModule.GblTableId
            CType(SqlDataSource4.Queries(0).Parameters(2), DevExpress.DataAccess.Sql.QueryParameter).Value = GlobalModule.GblType
            SqlDataSource4.Fill()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Captain Fill Kot" & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the bill on the screen as a sale: the invoice row with its totals, table, captain and
    ''' order type, then its lines. The KOT the lines came from (its parked lines and its KOT rows)
    ''' is then removed, the parked order only once none of its KOTs is left, and the table is
    ''' marked paid or printed. With no lines, the invoice row the caller began is dropped.
    ''' </summary>
    Sub Save_Sales()
        Try
            If GridView5.DataRowCount = 0 Then
                SaleInvoiceBindingSource.CancelEdit()
                Exit Sub
            End If
            ' The loaded lines still carry the number of the parked order and the KOT they came from.
            Dim ParkCode As String = Convert.ToString(GridView5.GetRowCellValue(0, colInvoiceCode))
            Dim KotNo As Integer = CInt(Val(GridView5.GetRowCellValue(0, ColKot_No)))

            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Captain_ID", _UserName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Table_ID", GblTableId)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OrderType", lbltype.Text)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Val(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", MonthName(Date.Now.Month))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", Date.Now.Year)

            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Me.SaleInvoiceBindingSource.EndEdit()
            Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Dim savedInvoiceId = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, savedInvoiceId)
            Next
            Me.SaleInvoiceItemListBindingSource.EndEdit()
            Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)

            Dim db As New DataClasses1DataContext
            If ParkCode <> "" AndAlso ParkCode <> "0" Then
                ' The billed lines' amounts come off the parked order's totals, as an edited line's difference goes on them.
                For Each parked As Park In (From i In db.Parks Where i.Invoice_ID = ParkCode And i.Company_Code = _CompanyCode Select i).ToList
                    For Each parkedLine As Park_List1 In (From i In db.Park_List1s Where i.Invoice_Code = CInt(Val(ParkCode)) And i.Kot_No = KotNo And i.Company_Code = _CompanyCode Select i).ToList
                        With parked
                            .Total_Invoice = parked.Total_Invoice - parkedLine.Total_Amt_
                            .Total_Discount = parked.Total_Discount - parkedLine.Total_Discount
                            .Total_Taxable = parked.Total_Taxable - parkedLine.Taxable_Values
                            .Total_Tax = parked.Total_Tax - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_)
                            .Total_IGST = parked.Total_IGST - parkedLine.IGST_Amt_
                            .Total_CGST = parked.Total_CGST - parkedLine.CGST_Amt_
                            .Total_CESS = parked.Total_CESS - parkedLine.CESS_Amt_
                            .Total_SGST = parked.Total_SGST - parkedLine.SGST_Amt_
                            .Grand_Total = parked.Grand_Total - parkedLine.Total_Amt_
                            .POSfinalpayment = parked.POSfinalpayment - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_ + parkedLine.Total_Amt_)
                        End With
                    Next
                Next
                db.Park_List1s.DeleteAllOnSubmit(From i In db.Park_List1s Where i.Invoice_Code = CInt(Val(ParkCode)) And i.Kot_No = KotNo And i.Company_Code = _CompanyCode Select i)
                db.Kot_Entries.DeleteAllOnSubmit(From i In db.Kot_Entries Where i.Invoice_ID = ParkCode And i.KotNo = KotNo And i.Company_Code = _CompanyCode Select i)
                db.Kot_EntryLists.DeleteAllOnSubmit(From i In db.Kot_EntryLists Where i.Invoice_Code = CInt(Val(ParkCode)) And i.Kot_No = KotNo And i.Company_Code = _CompanyCode Select i)
                db.SubmitChanges()
                If Not (From i In db.Park_List1s Where i.Invoice_Code = CInt(Val(ParkCode)) And i.Company_Code = _CompanyCode Select i).Any Then
                    db.Parks.DeleteAllOnSubmit(From i In db.Parks Where i.Invoice_ID = ParkCode And i.Company_Code = _CompanyCode Select i)
                    db.SubmitChanges()
                End If
            End If

            If lbltype.Text = "Table" Then
                Dim dbx As New NewsDBMLDataContext
                Dim tableRow As tblTable_Master = (From i In dbx.tblTable_Masters Where i.Table_ID = Convert.ToInt32(GblTableId)).FirstOrDefault
                If tableRow IsNot Nothing Then
                    tableRow.Type = If(Convert.ToString(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Ispaid")) = "Paid", "Paid Table", "Printed Table")
                    dbx.SubmitChanges()
                End If
            End If
            Msg("Successfully Saved....")
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Captain Save Sales" & Environment.NewLine & ex.ToString)
            ErrorMessage(ex)
        End Try
    End Sub

End Class
