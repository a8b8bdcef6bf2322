' Holds the saving, loading and line-editing logic of a quotation form: a header bound through
' QuotationBindingSource and a line grid, GridView1, whose rows are priced with GST. Picking a
' customer in TextEdit2 chooses between split SGST/CGST and IGST columns and stores the customer's
' state in RibbonControl1.ApplicationDocumentCaption, which LeaveOrEditvalueEvent then reads to
' price each line. Row and column focus changes recompute the focused line. On save,
' BarButtonItem1 may first assign the next quotation number, then save writes the totals, the
' company record, the header and finally the lines, in that order. Lines removed from an already
' saved quotation are collected in DeletedItems.
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Passing "noclose" keeps the form open after a successful save; any other value closes it.
    ''' </summary>
    Sub save(ByVal noclose As String)

        Dim i As Integer
        ' Copies each line's Quantity into LastQuantity before saving, so the stored quantity also
        ' becomes the line's recorded last quantity.
        For i = 0 To GridView1.DataRowCount - 1

            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(QuotationBindingSource, "Company Code", _CompanyCode)
        ' Header totals are column sums over the grid, so the line amounts must already be
        ' recomputed; "Total Invoice" and "Grand Total" both take the line total column.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Invoice", GetTotal(colTotalAmt_))

        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Taxable", GetTotal(colTaxableValues))


        ' Total tax adds all four tax columns; the columns zeroed for the other GST case add
        ' nothing.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CESS", GetTotal(colCESSAmt_))

        SetCurrentRowValueViaBinding(QuotationBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "User_ID", _UserName)
        Dim ArrMonths() As String = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' DateTime.Month runs 1 to 12, so subtracting 1 indexes the twelve-entry name array.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Month", ArrMonths(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Year", DateEdit1.DateTime.Year)

        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()

            ' Saves the company row (which holds Qt_Last), accepts its changes and reloads it for
            ' the current company; a failure is shown but the quotation save still goes on.
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            QuotationBindingSource.EndEdit()
            ' If the header update fails, the method returns before the lines are touched, so no
            ' lines are written against an unsaved header.
            QuotationTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation)

        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        ' Each line is stamped with the header's id as it stands after the update, linking the
        ' lines to this quotation before they are written.
        Dim id As Object = GetCurrentRowValueViaBinding(QuotationBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next


        Try
            Me.Validate()
            Quotation_ListBindingSource.EndEdit()
            Quotation_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation_List)
            If noclose <> "noclose" Then Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub New_Sale_Invoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Marks the computed columns with gray text and a header image; captions come from field
        ' names with every underscore turned into a dot.
        For Each gcol As DevExpress.XtraGrid.Columns.GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            gcol.AppearanceCell.ForeColor = Color.DarkGray
            gcol.Image = My.Resources.BuildingBlocksSaveHeader
            gcol.Caption = gcol.FieldName.ToString.Replace("_", ".")
        Next

        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave
        ' The lookup popup hides the Item key column, renames the tax flag to "Include Tax" and
        ' groups rows by Type with all groups expanded.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Sell Include Tax").Caption = "Include Tax"
        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

    End Sub
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String

        Try
            Dim Edit As DevExpress.XtraEditors.LookUpEdit = sender
            ' Any failure, such as no matching row, a missing field or a null value, is caught and
            ' gives "".
            Dim row = DirectCast(Edit.Properties.GetDataSourceRowByKeyValue(Edit.EditValue), DataRowView)
            Return row.Item(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' Both address boxes take the customer's Address.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The button is enabled only when the customer has a Role value to show; the GST Tin
        ' button below follows the same rule.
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
        ' Customer state equal to the company state shows SGST and CGST and hides IGST; any other
        ' state, including an empty one, shows IGST only.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True

            If TextEdit2.Text <> "" Then alert(Me, "IGST Hidden", "You're going to sale item to same country")

        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False

            If TextEdit2.Text <> "" Then alert(Me, "IGST Visible", "You're going to sale item to different country")
        End If

        SetCurrentRowValueViaBinding(QuotationBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Role", LookUpColumn(sender, "Role"))
        ' The caption holds the customer's state and is read by LeaveOrEditvalueEvent to pick the
        ' tax case for each line.
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If


        ' Line buttons are enabled only once a customer is chosen.
        If TextEdit2.Text <> "" Then

            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus to column 1 and back to column 0 raises FocusedColumnChanged, which
        ' recomputes and commits the focused line before validation and saving.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate() Then

            WaitStart()
            ' New quotations take the next number from the latest quotation of this company by id;
            ' with no earlier quotation, no number is set here.
            If formMode = Mode.NewRow Then
                Dim db As New DataClasses1DataContext
                Dim Last = (From i In db.Quotations Where i.Company_Code = _CompanyCode _
                                                    Order By i.id Descending Select i).FirstOrDefault()
                CodeFormat.Clear()
                Dim k As Integer
                ' Builds a format of _InvoiceLength zeros, e.g. "000000" for a length of 6.
                For k = 1 To _InvoiceLength
                    CodeFormat.Append("0")
                Next
                If Not Last Is Nothing Then

                    Dim Lastcode As String = Last.Quotation_ID
                    ' Strips the prefix to get the number part: with prefix "QT" and last ID
                    ' "QT000042" this gives "000042"; adding 1 gives 43, stored as Qt_Last and
                    ' formatted as "QT000043".
                    LastCodeNumber = Lastcode.Substring(Convert.ToInt32(_QTPrefix.Length))
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", LastCodeNumber.ToString + 1)
                    SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", _QTPrefix + String.Format("{0:" & CodeFormat.ToString() & "}", LastCodeNumber.ToString + 1))
                End If


            End If

            ' An empty argument means the form closes after a successful save.
            save("")
            WaitStop()

        End If

    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle ' trick to trigger the change event on next row event for customer
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle ' trick to trigger the change event on next row event for customer
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
    Sub LeaveOrEditvalueEvent()
        ' Worked example: rate 100, quantity 3, per-unit discount 5 gives total discount 15 and
        ' taxable value 300 - 15 = 285.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' Same state as the company: with SGST 9 and CGST 9 each amount is 285 * 9 / 100 = 25.65
        ' and IGST is 0; otherwise IGST is charged on the taxable value and SGST and CGST are 0.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then

            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else

            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)


        End If
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim total_tax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' Line total is taxable value plus all taxes; in the example with no CESS, 285 + 51.3 =
        ' 336.3.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + total_tax)

    End Sub
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()


        ' After recomputing, columns are refitted and the row is committed so the new amounts
        ' reach the data source.
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()

        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button adds a row, focuses its first visible column and opens the editor for
        ' typing; any other button deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then

            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim HeaderID As Integer
            ' A line with no quotation code is treated as header 0.
            If Convert.ToString(GridView1.GetFocusedRowCellValue(colInvoiceCode)) = "" Then
                HeaderID = 0
            Else
                HeaderID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If

            Dim NewDeletedItem As New DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .QuotationID = HeaderID}
            ' A nonzero QuotationID counts as True, so only lines belonging to a saved quotation
            ' are recorded in DeletedItems before the rows are removed.
            If NewDeletedItem.QuotationID Then DeletedItems.Add(NewDeletedItem)
            GridView1.DeleteSelectedRows()
        End If
    End Sub
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object

        ' Reads the column value of the focused row in the popup grid of the search lookup editor
        ' passed as s.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Dim val As Object = view.GetRowCellValue(view.FocusedRowHandle, col)
        Return val

    End Function
    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
