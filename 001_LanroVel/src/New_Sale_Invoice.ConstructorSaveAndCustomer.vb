' Lets the user create or edit a sale invoice: the constructor loads the company, item, business
' and salesman tables for the current company code, and then either adds a new invoice row or
' loads the invoice given by EditRecordID along with its item lines. Picking a business fills its
' address and tax details, chooses between SGST/CGST and IGST columns by comparing its state with
' the company state, and shows its latest ledger balance. save copies the grid's summary totals
' into the current invoice row, then updates the company, the invoice header and the item lines in
' that order. The lines are stamped with the header's id, so the header must be saved first.
Imports System.IO.Ports
Imports System.Drawing.Printing

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New System.Text.StringBuilder
    Dim numbers As New System.Text.StringBuilder
    Dim s As New System.Text.StringBuilder
    Dim Invoice_ID As Integer = 0

    'temporary dictionary for collecting delted rows
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)()
    ''' <summary>
    ''' The two layout items are shown only when the advance value is "TSC"; any other value,
    ''' including an empty one, hides them.
    ''' </summary>
    Private Sub AdvanceTextEdit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Only NewRow and EditRow load data; any other mode leaves the dataset empty.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        formMode = Mode

        ' This call is required by the designer.
        InitializeComponent()
        ' The lookup tables are filled before AddNew so the bound lookup editors can resolve the
        ' new row's values.
        If Mode = LanroVel.Mode.NewRow Then
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            SalesMan_MasterTableAdapter.Fill(DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
            ' AddNew makes the new row current, and the three writes that follow go into that row.
            SaleInvoiceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)
        ElseIf Mode = LanroVel.Mode.EditRow Then
            LayoutControlItem4.Enabled = False
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            SalesMan_MasterTableAdapter.Fill(DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
            ' The header and its item lines are both loaded by EditRecordID under the same company
            ' code.
            Sale_InvoiceTableAdapter.FillBy(DrateNex_OfficeDataSet.Sale_Invoice, EditRecordID, _CompanyCode)
            Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)
        End If
    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item as an untyped Object, so the additions
    ''' in save are late-bound; a column with no summary item makes this throw.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' Passing "noclose" keeps the form open after a successful save; any other string closes it.
    ''' </summary>
    Public Sub save(ByVal noclose As String)


        Dim ii As Integer = 0 'row index

        ' Each line's LastQuantity is set to its current Quantity before anything is written.
        For ii = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(ii, colLastQuantity, GridView1.GetRowCellValue(ii, colQuantity))
        Next
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Sums the four tax summaries; for example, SGST 9 + CGST 9 + IGST 0 + CESS 0 gives a
        ' Total Tax of 18.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total is taken from the same summary as Total Invoice.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
        Dim month() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' DateTime.Month runs from 1 to 12, so subtracting 1 indexes the array; a March date gives
        ' 3 - 1 = 2, which is "March".
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", month(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)


        ' Exceptions from the company update are reported, and the save goes on to the invoice.
        Try
            Me.Validate()

            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As System.Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            Me.SaleInvoiceBindingSource.EndEdit()
            ' A failed header update leaves the sub here, so the item lines are never written
            ' without a saved header.
            Me.Sale_InvoiceTableAdapter.Update(DrateNex_OfficeDataSet.Sale_Invoice)

        Catch ex As System.Exception
            ErrorMessage(ex)
            Exit Sub
        End Try

        ' Read after the header update, so each line gets the id that the header row holds once
        ' saved.
        Dim invoiceId = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

        Dim i As Integer = 0 'row index
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, invoiceId)
        Next

        Try
            Me.Validate()
            Me.SaleInvoiceItemListBindingSource.EndEdit()
            Me.Sale_Invoice_Item_ListTableAdapter.Update(DrateNex_OfficeDataSet.Sale_Invoice_Item_List)

            ' The form closes only when the item-line update raised no exception.
            If noclose <> "noclose" Then Me.Close()
        Catch ex As System.Exception
            ErrorMessage(ex)
        End Try

    End Sub
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' These are the computed columns; each gets grey text, a header image and a caption built
        ' from its field name.
        Dim col() As DevExpress.XtraGrid.Columns.GridColumn = {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
        Dim c As DevExpress.XtraGrid.Columns.GridColumn
        For Each c In col
            c.AppearanceCell.ForeColor = Color.DarkGray
            c.Image = My.Resources.BuildingBlocksSaveHeader

            ' An underscore becomes a dot, so a field named "CGSTAmt_" gets the caption
            ' "CGSTAmt.".
            c.Caption = c.FieldName.ToString.Replace("_", ".")
        Next
        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True

        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"
        ' Grouping by Type with auto-expand shows the item picker as expanded groups of types.
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub

    ''' <summary>
    ''' Maps the editor's current key to its data source row and returns the named field. Any
    ''' failure (a sender that isn't a LookUpEdit, no matching row, a missing field, or a DBNull
    ''' that can't convert to String) returns "".
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As System.Object, ByVal Field As String) As String
        Try
            Dim edit As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            Dim row As System.Data.DataRowView = CType(edit.Properties.GetDataSourceRowByKeyValue(edit.EditValue), System.Data.DataRowView)
            Return row(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Runs when the business selection changes and updates the customer fields, the tax columns,
    ''' the balance and the button panel.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The Role button is enabled only when the selected business has a non-empty Role.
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

        ' The same state means an intra-state sale (SGST and CGST shown); otherwise IGST is shown.
        ' With no business selected the lookup returns "", so unless the company state is also
        ' empty the IGST branch runs, with no alert.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True

            ' The alert appears only when a business is actually selected.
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

        ' The selected business's GST Tin and Role are copied into the current invoice row.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext

            ' Descending id order makes FirstOrDefault return the most recent ledger entry for
            ' this business and company.
            Dim ledgerQuery = From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i
            Dim lastBalance = ledgerQuery.FirstOrDefault
            ' A business with no ledger entries shows a balance of "0.00".
            If lastBalance Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                ' The Double is turned into text implicitly, so 1500.50 shows as "1500.5".
                LblPayment.Text = Convert.ToDouble(lastBalance.Closing_Balance)
            End If
        End If

        ' The button panel is enabled only while a business is selected.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub

End Class
