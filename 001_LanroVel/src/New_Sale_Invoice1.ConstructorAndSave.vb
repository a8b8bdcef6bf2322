' Builds and saves a sale invoice in a ribbon form whose invoice lines are edited in a grid. In
' ChangeAttenstion mode the constructor loads company, item, business and salesman tables, then
' adds a new header row with a fresh code and today's dates. The Load handler then fills the form
' from the quotation whose id is EditRecordID. save copies grid summary totals into the header row
' and updates the header. It then reads the header id back and inserts each grid row as a line
' item. LookUpColumn reads one field from the row behind a lookup editor's current value.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim s As New StringBuilder
    Dim Invoice_ID As Integer = 0
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)

    Public Sub New(Mode As Mode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True

        ' The Load handler reads formMode to decide whether to copy a quotation, so it is stored
        ' here before the form is built.
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        If Mode = Mode.ChangeAttenstion Then
            ' Each of these fills is filtered by _CompanyCode, so lookups only offer this
            ' company's records.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)

            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

            Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)

            ' AddNew makes the new header row current, so the three writes below land in that row
            ' and not in an existing one.
            SaleInvoiceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now())
        End If
    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item, so the column must have at least one
    ''' summary defined. The result is an untyped Object.
    ''' </summary>
    Public Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' The form closes after a successful save unless noclose is exactly "noclose".
    ''' </summary>
    Sub save(noclose As String)
        ' Copies each row's Quantity into LastQuantity before anything is stored, so the saved
        ' Last_Quantity equals the quantity being saved.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total both take the same Total Amt summary.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax is the sum of the four tax summaries; for example IGST 0, SGST 9, CGST 9 and
        ' CESS 0 give 18.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))

        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

        Dim month() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' Indexes the array by month minus one; a date in March gives Month 3, index 2, "March".
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", month(Me.DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", Me.DateEdit1.DateTime.Year)

        ' Each save step has its own Try, so a failure is reported and the next step still runs,
        ' except that a failed header update stops the save before the line items.
        Try
            ' A company update failure is only reported, and the save goes on to the header.
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            Me.SaleInvoiceBindingSource.EndEdit()
            Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
            ' Stops here so that no line items are written when the header could not be stored.
            Exit Sub
        End Try

        Dim invoiceId As New Object
        ' Reads the header's id from the current row; that value goes into every grid row's
        ' invoice code and into each stored line's Invoice_Code.
        invoiceId = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, invoiceId)
        Next

        Try
            Me.Validate()
            ' One data context collects all the line inserts. A cell holding Nothing converts to 0
            ' or an empty string, and a value that cannot convert throws into the Catch below.
            Dim db As New DataClasses1DataContext()
            For i As Integer = 0 To GridView1.DataRowCount - 1
                Dim line As Sale_Invoice_Item_List = New Sale_Invoice_Item_List
                With line
                    .Item = GridView1.GetRowCellValue(i, colItem)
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
                    .Invoice_Code = Convert.ToInt32(invoiceId)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))
                    .Salesman_ID = Convert.ToInt32(GridView1.GetRowCellValue(i, ColSalesman_ID))

                End With
                db.Sale_Invoice_Item_Lists.InsertOnSubmit(line)
                ' Submitting inside the loop stores each line on its own. If a later row throws,
                ' earlier rows stay stored and the form stays open.
                db.SubmitChanges()
            Next
            ' This is reached only if every line was submitted, so a failed insert never closes
            ' the form.
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' These columns are greyed, given a header image and captioned from their field names,
        ' with underscores turned into dots; "Total_Amt_" becomes "Total.Amt.".
        Dim gridColumns As DevExpress.XtraGrid.Columns.GridColumn() = New DevExpress.XtraGrid.Columns.GridColumn() {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
        For Each gridColumn In gridColumns
            gridColumn.AppearanceCell.ForeColor = Color.DarkGray
            gridColumn.Image = My.Resources.BuildingBlocksSaveHeader
            gridColumn.Caption = gridColumn.FieldName.ToString.Replace("_", ".")
        Next

        ' Adds the popup columns of the item search lookup, with Item hidden and the rest shown.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Sell Include Tax").Caption = "Include Tax"

        ' Groups the popup rows by Type and keeps every group expanded.
        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

        If formMode = Mode.ChangeAttenstion Then

            Dim quote As Quotation
            Dim db As New DataClasses1DataContext()
            ' Descending order with FirstOrDefault gives the highest matching id, or Nothing when
            ' no quotation has that id.
            quote = (From i As Quotation In db.Quotations Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault

            If quote IsNot Nothing Then

                ' Both date editors get the current time rather than the quotation's dates.
                DateEdit1.DateTime = Now()
                DateEdit2.DateTime = Now()
                ' The quotation's Business_Name holds a business id as text. Val turns it into a
                ' number, and non-numeric text yields 0. The match also needs the current company.
                Dim business As linqBusiness = (From i As linqBusiness In db.linqBusinesses Where i.id = Val(quote.Business_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name
                End If
                ReferenceTextEdit.Text = quote.Reference
                AdvanceTextEdit.EditValue = quote.Advance

                TextEdit6.Text = quote.Eco__Merchant_Id
                TextEdit5.Text = quote.Eco__Ope__GSTTin
                TextEdit4.Text = quote.Shipping_Address
                TextEdit3.Text = quote.Billing_Address


                ' Loads the quotation's lines for this company and quotation id into
                ' Quotation_List.
                Quotation_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Quotation_List, _CompanyCode, EditRecordID)

            End If
        End If

    End Sub


    ''' <summary>
    ''' sender must be a LookUpEdit. The function finds the data row for its EditValue and returns
    ''' the named field. Any failure, such as another editor type, no matching row or an unknown
    ''' field, returns "" instead.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookupObj As LookUpEdit = CType(sender, LookUpEdit)
            Dim DRV As DataRowView = CType(lookupObj.Properties.GetDataSourceRowByKeyValue(lookupObj.EditValue), DataRowView)
            Return DRV.Item(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
