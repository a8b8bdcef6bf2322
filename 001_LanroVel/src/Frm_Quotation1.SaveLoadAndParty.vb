' Part of the Frm_Quotation1 form, covering three jobs: saving a quotation, setting up the form on
' load, and reacting when the customer changes. The save routine works in a fixed order. It writes
' totals and header fields into the current quotation row, then updates the Company table and then
' the Quotation table. Only after that does it read the quotation id back and insert one
' Quotation_List record per grid row through a LINQ DataContext. Changing the customer decides
' whether IGST columns or SGST/CGST columns are shown, by comparing the customer's State with
' _CompanyState.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The form closes after a successful save unless noclose is exactly "noclose". Any other text,
    ''' including empty, closes it.
    ''' </summary>
    Sub save(ByVal noclose As String)
        ' Last_Quantity is set equal to Quantity on every row before the rows are persisted below.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()

        ' These values go only into the current QuotationBindingSource row. They reach the
        ' database when QuotationTableAdapter.Update runs further down.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax is the sum of the four tax column totals. For example, IGST 0 plus SGST 9 plus
        ' CGST 9 plus CESS 0 gives 18.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "User_ID", _UserName)


        Dim ArrMonths() As String = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' The month name is picked with index Month - 1, so a date in March (Month 3) takes index
        ' 2, "March".
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Month", ArrMonths(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Year", DateEdit1.DateTime.Year)

        ' The company table is saved first. If that fails, the error is shown and the sub exits,
        ' so no quotation or line rows are written.
        Try
            ' Validate commits the value still being edited in the focused control, so EndEdit
            ' sees it.
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            ' After AcceptChanges, the Company table is reloaded for _CompanyCode only.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' If the quotation update fails, the sub exits before any line rows are created.
        Try
            Me.Validate()
            Me.QuotationBindingSource.EndEdit()
            Me.QuotationTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' The id is read after Update, so whatever value the adapter left in the current row is
        ' what the line rows receive.
        Dim Quotation_ID = GetCurrentRowValueViaBinding(QuotationBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, Quotation_ID)
        Next
        Try

            Me.Validate()
            ' Lines are written through the LINQ DataContext, not through the typed dataset used
            ' for the header.
            Dim db As New DataClasses1DataContext()
            For j As Integer = 0 To GridView1.DataRowCount - 1
                Dim listRow As New Quotation_List
                With listRow
                    .Item = Convert.ToString(GridView1.GetRowCellValue(j, colItem))
                    .Description = Convert.ToString(GridView1.GetRowCellValue(j, colDescription))
                    .Type = Convert.ToString(GridView1.GetRowCellValue(j, colType))
                    .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(j, colhsn_sac))
                    .Quantity = Convert.ToDouble(GridView1.GetRowCellValue(j, colQuantity))
                    ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(j, col1rate))
                    ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, col1discount))
                    .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(j, colTaxableValues))
                    .CGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colCGSTAmt_))
                    .SGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colSGSTAmt_))
                    .IGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colIGSTAmt_))
                    .CESS = Convert.ToDouble(GridView1.GetRowCellValue(j, colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colTotalAmt_))
                    .Quotation_ID = Convert.ToInt32(Quotation_ID)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(j, colLastQuantity))

                    ' SubmitChanges runs once per row, so rows submitted before a failure stay in
                    ' the database.
                    db.Quotation_Lists.InsertOnSubmit(listRow)
                    db.SubmitChanges()
                End With
            Next
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ' On a failure here the form stays open whatever noclose says.
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub New_Sale_Invoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These calculated columns are greyed and given a header image. Each caption comes from
        ' its field name with underscores turned into dots, so "Total_Amt_" becomes "Total.Amt.".
        Dim cols() As GridColumn = New GridColumn() {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
        For Each col As GridColumn In cols
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next
        ' Leave is wired here rather than through Handles, so it only takes effect once Load has
        ' run.
        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave
        ' The item lookup keeps the "Item" field but hides it. The remaining fields are the
        ' visible columns.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"
        ' The lookup rows are grouped by Type, and every group opens expanded.
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
        ' In ChangeAttenstion mode the form is prefilled from the Sale_Invoice whose id is
        ' EditRecordID. If no such invoice exists, the fields stay blank.
        If formMode = Mode.ChangeAttenstion Then
            Dim invoice As Sale_Invoice = Nothing
            Dim db As New DataClasses1DataContext
            invoice = db.Sale_Invoices.Where(Function(i) i.id = EditRecordID).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault()
            If invoice IsNot Nothing Then
                ' Both date editors get the current time, not dates taken from the invoice.
                DateEdit1.DateTime = Now()
                DateEdit2.DateTime = Now()

                ' The business is found by reading invoice.Business_Name as a number with Val and
                ' matching it to the business id within the current company. If no business
                ' matches, the customer box is left unchanged.
                Dim business = db.linqBusinesses.Where(Function(i) i.id = Val(invoice.Business_Name) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault()
                If business IsNot Nothing Then TextEdit2.Text = business.Business_Name
                ReferenceTextEdit.Text = invoice.Reference
                AdvanceTextEdit.EditValue = invoice.Advance
                TextEdit6.Text = invoice.Eco__Merchant_Id
                TextEdit5.Text = invoice.Eco__Ope__GSTTin
                TextEdit4.Text = invoice.Shipping_Address
                TextEdit3.Text = invoice.Billing_Address
                ' The item grid is filled with that invoice's item list for the current company.
                Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the Field value of the data-source row behind the LookUpEdit's current EditValue.
    ''' Any failure returns "" instead of throwing: sender not being a LookUpEdit, no row for the
    ''' key, a missing field, or a DBNull value.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim edit As LookUpEdit = DirectCast(sender, LookUpEdit)
            Dim row As DataRowView = DirectCast(edit.Properties.GetDataSourceRowByKeyValue(edit.EditValue), DataRowView)
            Return row(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' Each button's Tag holds the customer's Role or GST Tin, and the button is enabled only
        ' when that value is non-empty.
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
        ' A customer in the company's own state shows SGST and CGST and hides IGST. Any other
        ' state, including "" after the customer is cleared, shows IGST only.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            ' The alert appears only when a customer is actually entered, so clearing the box
            ' changes the columns silently.
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If

        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' GST Tin and Role are copied into the quotation row, so they are saved with it.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Role", LookUpColumn(sender, "Role"))

        If TextEdit2.Text <> "" Then
            ' The ribbon caption shows the selected customer's state, or is cleared when there is
            ' no customer.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' The button panel is usable only while a customer is entered.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub
    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' The handler is called with Nothing as its event arguments, so any use of e there has to
        ' allow for that.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
