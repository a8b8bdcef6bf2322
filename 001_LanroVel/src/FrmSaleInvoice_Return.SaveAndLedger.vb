' Saves a sale-return invoice and its line items, and posts a matching entry to the business
' balance ledger. save copies each grid row's quantity into its last-quantity column and writes
' the header totals, month and year into the binding source's current row. It then updates the
' company table, then the return header, and only after that reads the header id, stamps it on
' every grid row and inserts one LINQ line per row. Linq_Management_ForNew starts from the newest
' ledger entry for the business and company and uses the shared OldValue and formMode to decide
' what the new entry records. LookUpColumn returns a named field from a lookup editor's selected
' source row, or an empty string on any failure.
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Passing the exact string "noclose" keeps the form open after a successful save; any other
    ''' value closes it.
    ''' </summary>
    Public Sub save(noclose As String)
        Dim i As Integer = 0
        ' The quantity copied here is what each inserted line later stores as Last_Quantity.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, Me.colLastQuantity, GridView1.GetRowCellValue(i, Me.colQuantity))

        Next
        GridView1.EndUpdate()
        ' The header values go into the binding source's current row, so a current row must exist
        ' before this runs.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Invoice ID]", TextEdit1.Text)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Business Name]", Me.TextEdit2.EditValue)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total both take the total-amount column sum. Total Tax adds the
        ' four tax-amount sums, so IGST 0 + SGST 9 + CGST 9 + CESS 0 gives 18.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "User_ID", _UserName)

        Dim month() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

        ' DateTime.Month runs from 1 to 12, so subtracting one indexes the zero-based array; a
        ' March date gives month(2).
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Month", month(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Year", DateEdit1.DateTime.Year)
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            Me.Sale_Invoice_ReturnBindingSource.EndEdit()
            Me.Sale_Invoice_ReturnTableAdapter1.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try

        ' This id is read after the header update, and every line uses it as Invoice_Code, so the
        ' steps above must come first.
        Dim invoiceId = GetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "id")


        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, invoiceId)
        Next

        Try
            Me.Validate()

            Dim db As New DataClasses1DataContext

            Dim j As Integer
            For j = 0 To GridView1.DataRowCount - 1
                Dim line As New Sale_Invoice_ReturnList


                With line
                    .Item = CType(GridView1.GetRowCellValue(j, Me.colItem), String)
                    .Description = Convert.ToString(GridView1.GetRowCellValue(j, Me.colDescription))
                    .Type = Convert.ToString(GridView1.GetRowCellValue(j, Me.colType))
                    .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(j, Me.colhsn_sac))
                    .Quantity = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colQuantity))
                    ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.col1rate))
                    ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.col1discount))
                    .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colTaxableValues))
                    .CGST = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colCGSTAmt_))
                    .SGST = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colSGSTAmt_))
                    .IGST = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colIGSTAmt_))
                    .CESS = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colTotalAmt_))
                    .Invoice_Code = Convert.ToInt32(invoiceId)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(j, Me.colLastQuantity))
                    db.Sale_Invoice_ReturnLists.InsertOnSubmit(line)
                    ' Changes are submitted once per row, so if a later row fails, the earlier
                    ' rows stay inserted and the form stays open.
                    db.SubmitChanges()
                End With
            Next
            If noclose <> "noclose" Then Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Any failure returns an empty string: a sender that is not a LookUpEdit, no source row for
    ''' the key, or a field that cannot become a string.
    ''' </summary>
    Public Function LookUpColumn(sender As Object, Field As String) As String
        Try
            Dim lookup As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            Dim row As System.Data.DataRowView = CType(lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue), System.Data.DataRowView)
            LookUpColumn = CStr(row(Field))
        Catch ex As Exception
            LookUpColumn = ""
        End Try
    End Function

    Public Sub Linq_Management_ForNew()

        Dim db As New DataClasses1DataContext

        ' When the grid total equals OldValue, no ledger entry is written.
        If GetTotal(colTotalAmt_) = OldValue Then Exit Sub

        Dim lastBalance = (From i In db.Business_Balance_Ledgers
                                          Where i.Identy = Val(TextEdit2.EditValue) _
                               And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

        ' Without an earlier ledger entry for this business and company, nothing is posted.
        If lastBalance Is Nothing Then Exit Sub
        Dim entry As New Business_Balance_Ledger
        With entry

            .Date = Me.DateEdit1.DateTime
            .Type = "Sale Item Return"
            .Note = GetTotal(colTotalAmt_).ToString & " Ruppes Credit added"
            ' In edit mode only the change from OldValue is recorded. With OldValue 500, a total
            ' of 400 gives Credit 100, and a total of 600 gives Debit 100.
            If Me.formMode = Mode.EditRow Then
                .Type = "Sale Item Adjust"
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Note = difference.ToString & " Ruppes cleared from sale"
                    .Credit = difference
                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Note = difference.ToString & " Ruppes added from sale"
                    .Debit = difference
                End If
            End If
            .Doc_No = Me.TextEdit1.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)

            ' A new return credits the full grid total.
            If Me.formMode = Mode.NewRow Then
                .Credit = GetTotal(colTotalAmt_)
            End If

            ' For a new row, the closing balance is the last balance plus the full total. In edit
            ' mode it is replaced below: with a last balance of 1000 and OldValue 500, a total of
            ' 400 gives 1100 and a total of 600 gives 900.
            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + GetTotal(colTotalAmt_)

            If Me.formMode = Mode.EditRow Then
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Closing_Balance = lastBalance.Closing_Balance + difference

                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Closing_Balance = lastBalance.Closing_Balance + (-difference)

                End If
            End If


        End With

        ' The entry is submitted on its own data context, apart from the lines written in save.
        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()
    End Sub
End Class
