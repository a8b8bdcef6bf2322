' Saves a sale return form and posts its ledger entry. save copies each grid row's quantity into
' its last-quantity column and writes totals, tax splits, counter, user, month and year onto the
' current return record. It then saves the company table, the return header, and finally the line
' items, each stamped with the header's id. The header must be updated before its id is read for
' the lines. Linq_Management_ForNew adds a party balance ledger row based on how the grand total
' differs from OldValue.
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub save(noclose As String)
        Dim i As Integer
        ' Sets LastQuantity to Quantity on every row, so the saved lines keep the quantity as it
        ' was at save time.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Me.Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total both take the sum of colTotalAmt_.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax adds the four tax column totals, e.g. IGST 0 + SGST 9 + CGST 9 + CESS 0 = 18.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Counter_Name", GblCounterName)

        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "User_ID", _UserName)
        Dim month As String() = New String(11) {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' DateTime.Month runs 1 to 12, so subtracting 1 indexes the zero-based array, e.g. March
        ' gives month(2).
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Month", month(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Year", DateEdit1.DateTime.Year)
        Try
            Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ' A failed company save is reported but does not stop the header and line saves that
            ' follow.
            ErrorMessage(ex)
        End Try
        Try
            Validate()
            Sale_Invoice_ReturnBindingSource.EndEdit()
            Sale_Invoice_ReturnTableAdapter1.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return)
        Catch ex As Exception
            ' Exiting here means the line items are not saved when the header update fails.
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' This is read after the header update, and every grid row gets it as its invoice code
        ' before the lines are saved.
        Dim invoiceId = GetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "id")
        For index As Integer = 0 To GridView1.DataRowCount - 1
            Me.GridView1.SetRowCellValue(index, colInvoiceCode, invoiceId)
        Next
        Try
            Validate()
            Sale_Invoice_ReturnListBindingSource.EndEdit()
            Sale_Invoice_ReturnListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_ReturnList)
            ' Any argument other than exactly "noclose" closes the form after the lines save
            ' without error.
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the named field from the data-source row that matches the lookup's current key. Any
    ''' exception, such as no matching row or a sender that is not a LookUpEdit, returns an empty
    ''' string.
    ''' </summary>
    Public Function LookUpColumn(sender As Object, Field As String) As String
        Try
            Dim lookup As DevExpress.XtraEditors.LookUpEdit = sender

            Dim dr As DataRowView = lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue)
            Return dr(Field)

        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Sub Linq_Management_ForNew()
        Dim db As New DataClasses1DataContext
        ' No ledger entry is written when the grand total equals OldValue.
        If GetTotal(colTotalAmt_) = OldValue Then Exit Sub
        Dim lastBalance = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
        ' A party with no earlier ledger row gets no entry, because the newest row by id supplies
        ' the opening balance.
        If lastBalance Is Nothing Then Exit Sub
        Dim entry As New Business_Balance_Ledger
        With entry
            .Date = DateEdit1.DateTime
            .Type = "Sale Item Return"
            .Note = GetTotal(colTotalAmt_).ToString & " Ruppes Credit added"
            ' In edit mode only the difference is posted. For example, OldValue 500 and a new
            ' total of 300 give a Debit of 200 and lower the closing balance by 200.
            If formMode = Mode.EditRow Then
                .Type = "Sale Item Return Adjust"
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Note = difference.ToString & " Ruppes cleared from sale Return"
                    .Debit = difference
                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Note = difference.ToString & " Ruppes added from sale Return"
                    .Credit = difference
                End If
            End If
            .Doc_No = TextEdit1.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)
            If formMode = Mode.EditRow Then
                If OldValue > GetTotal(colTotalAmt_) Then
                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Closing_Balance = lastBalance.Closing_Balance - difference
                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Closing_Balance = lastBalance.Closing_Balance + difference
                End If
            Else
                ' A new return credits the full total, e.g. previous closing 1000 plus a total of
                ' 250 gives 1250.
                .Credit = GetTotal(colTotalAmt_)
                .Closing_Balance = lastBalance.Closing_Balance + GetTotal(colTotalAmt_)
            End If
        End With
        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        ' Inserts the single ledger row and commits it.
        db.SubmitChanges()
    End Sub


End Class
