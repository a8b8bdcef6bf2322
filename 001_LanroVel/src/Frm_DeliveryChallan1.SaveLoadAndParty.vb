' Saves a delivery challan, prepares the form on load and reacts when a party is picked. On save,
' the grid's line totals are written into the header row, the company row is saved, then the
' header row, and each grid line is then inserted as a list row carrying the header's id. On load,
' the grid columns and the item search lookup are set up; in ChangeAttenstion mode the fields are
' filled from the sale invoice with id EditRecordID, along with its item list. Choosing a party
' sets its GST Tin and Role on the header, enables the buttons that use them, and picks IGST or
' CGST/SGST columns by comparing the party's state with the company's.
Imports LanroVel.GlobalModule
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraGrid.Columns

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only the exact string "noclose" keeps the form open after a successful save; any other value
    ''' closes it.
    ''' </summary>
    Sub save(noclose As String)
        ' Each line's current quantity is copied into its last-quantity column, so the saved rows
        ' record the quantity as it was at this save.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total both come from the sum of the line totals. Total Tax adds
        ' the four tax sums; for example, IGST 18, SGST 0, CGST 0 and CESS 2 give 20.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "User_ID", _UserName)

        Dim ArrMonths = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}


        ' The month number is used as a zero-based index, so a date in March gives 3 - 1 = 2,
        ' which is "March".
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Month", ArrMonths(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Year", DateEdit1.DateTime.Year)
        ' An error while saving the company row is shown and does not stop the challan save.
        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        ' If the header update fails, the message is shown and the line inserts below do not run.
        Try
            Me.Validate()
            Delivery_ChallanBindingSource.EndEdit()
            Delivery_ChallanTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan)
        Catch ex As Exception
            ErrorMessage(ex)
            Return
        Finally
        End Try

        ' The id is read only after the header update has succeeded, so the line rows are tagged
        ' with the id of the current header row as it stands after that update.
        Dim Id = GetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "id")

        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, Id)
        Next

        Try
            Me.Validate()
            Dim db As New DataClasses1DataContext()
            ' Each row is submitted as soon as it is queued, so if a later row fails, the rows
            ' before it stay inserted, the error is shown and the form stays open.
            For i As Integer = 0 To GridView1.DataRowCount - 1

                Dim listRow As New Delivery_Challan_List
                With listRow
                    .Item = Convert.ToString(GridView1.GetRowCellValue(i, colItem))
                    .Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                    .Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                    .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))
                    .Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                    ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate))
                    ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount))
                    .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues))
                    .CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_))
                    .SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_))
                    .IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_))
                    .CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_))
                    .Challan_ID = Convert.ToInt32(Id)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))
                    db.Delivery_Challan_Lists.InsertOnSubmit(listRow)
                    db.SubmitChanges()
                End With
            Next
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        Finally
        End Try
    End Sub

    Private Sub New_Sale_Invoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The computed columns get grey text, an icon and a caption built from their field name
        ' with underscores turned into dots, so a field named A_B_ shows as A.B.
        For Each Col In New GridColumn() {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            Col.AppearanceCell.ForeColor = Color.DarkGray
            Col.Image = My.Resources.BuildingBlocksSaveHeader
            Col.Caption = Col.FieldName.ToString().Replace("_", ".")

        Next

        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave

        ' The Item field is added to the lookup's view but hidden, while the descriptive fields
        ' are shown for searching.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False

        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"

        ' The search list is grouped by Type with all groups expanded, so items appear under their
        ' type straight away.
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

        If formMode = Mode.ChangeAttenstion Then
            Dim db As New DataClasses1DataContext()
            ' If more than one invoice matches, the one with the highest id is taken; if none
            ' matches, nothing is filled.
            Dim invoice = (From i In db.Sale_Invoices Where i.id = EditRecordID).OrderByDescending(Function(i) i.id).FirstOrDefault()

            If invoice IsNot Nothing Then


                ' Both dates are set to the current time rather than taken from the invoice.
                DateEdit1.DateTime = Now
                DateEdit2.DateTime = Now

                ' The invoice's Business_Name is read as a numeric id with Val and matched against
                ' businesses of the current company only.
                Dim business = (From i In db.linqBusinesses Where CDbl(i.id) = Val(invoice.Business_Name) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault()

                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name
                End If

                ReferenceTextEdit.Text = invoice.Reference
                AdvanceTextEdit.EditValue = invoice.Advance
                TextEdit6.Text = invoice.Eco__Merchant_Id
                TextEdit5.Text = invoice.Eco__Ope__GSTTin
                TextEdit4.Text = invoice.Shipping_Address
                TextEdit3.Text = invoice.Billing_Address


                ' The item list is loaded through the table adapter for the current company and
                ' EditRecordID.
                Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)





            End If
        End If
    End Sub

    ''' <summary>
    ''' The lookup's current key picks its data source row, and the named field of that row is
    ''' returned. Any failure, such as a sender that is not a LookUpEdit or a key with no row,
    ''' returns an empty string.
    ''' </summary>
    Function LookUpColumn(sender As Object, Field As String) As String
        Try
            Dim Edit As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            Dim row As System.Data.DataRowView = CType(Edit.Properties.GetDataSourceRowByKeyValue(Edit.EditValue), System.Data.DataRowView)
            Return row(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function


    Private Sub TextEdit2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' Each button is enabled only when the party has a value for the field stored in its Tag.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If

        ' A party in the company's own state gets the CGST and SGST columns; any other state gets
        ' IGST. The alert is skipped while the party box is empty.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden",
                      "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible",
                      "You're going to sale item to different country")
            End If
        End If

        ' The party's GST Tin and Role are copied into the current header row, so the save stores
        ' them.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Role", LookUpColumn(sender, "Role"))


        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' The button panel is enabled only while a party is chosen; every grid row is selected in
        ' both cases.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

End Class
