' Code-behind for a purchase invoice form that loads a saved invoice for editing, recalculates
' each line's discount, taxable value, GST, cess and total in the grid, and saves the invoice.
' Load styles the calculated columns, sets up the item search lookup and, in ChangeAttenstion
' mode, fills the header fields and lines from the saved order, then sets flag. Leaving a row,
' changing the focused column or leaving the grid each runs LeaveOrEditvalueEvent and commits the
' row. While flag is set, the first of these events replaces the running grand total with the
' stored Grand_Total and then clears flag.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String

        Try
            Dim lookup As DevExpress.XtraEditors.LookUpEdit = DirectCast(sender, DevExpress.XtraEditors.LookUpEdit)
            ' The lookup's row for the current key is fetched and the requested column is returned
            ' as text; a bad cast, no matching row or an unknown field name all end in the Catch
            ' and give an empty string.
            Dim row As DataRowView = DirectCast(lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue), DataRowView)
            Return row(Field)

        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub New_Purchase_Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' These are the calculated columns: they get grey text, a header image and a caption
            ' built from the field name with underscores turned into dots, so "CGSTAmt_" shows as
            ' "CGSTAmt.".
            Dim gridCaptions() As DevExpress.XtraGrid.Columns.GridColumn = {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridCaptions
                column.AppearanceCell.ForeColor = Color.DarkGray
                column.Image = My.Resources.BuildingBlocksSaveHeader
                column.Caption = column.FieldName.ToString.Replace("_", ".")
            Next
            ' The Leave handler is attached here instead of through Handles, so it exists only
            ' once Load has run.
            AddHandler GridControl1.Leave, AddressOf GridControl1_Leave
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Purchase Include Tax").Caption = "Include Tax"

            ' Grouping on Type with every group expanded lists the items under their type headings
            ' while keeping them all visible.
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
            If formMode = Mode.ChangeAttenstion Then
                Dim db As New LanroVel.DataClasses1DataContext
                Dim savedBill = (From i In db.Purchase_Invoice_Orders
                            Where i.id = EditRecordID
                            Order By i.id Descending
                            Select i).FirstOrDefault
                If savedBill IsNot Nothing Then
                    ' Both dates are reset to the current time rather than taken from the saved
                    ' order.
                    DateEdit1.DateTime = Now
                    DateEdit2.DateTime = Now
                    ' Vendor_Name holds the supplier id as text; Val turns it into a number,
                    ' giving 0 for non-numeric text, and the match is limited to the current
                    ' company.
                    Dim supplier = (From i In db.linqBusinesses
                               Where i.id = Val(savedBill.Vendor_Name) And
                                   i.Company_Code = _CompanyCode
                               Order By i.id Descending
                               Select i).FirstOrDefault
                    If supplier IsNot Nothing Then
                        TextEdit2.Text = supplier.Business_Name
                    End If
                    TextEdit1.Text = savedBill.Order_ID
                    ReferenceTextEdit.Text = savedBill.Reference
                    AdvanceTextEdit.EditValue = savedBill.Advance
                    ' The line items are loaded by company code and the edited record id, so the
                    ' grid shows only this invoice's rows.
                    Me.Purchase_Invoice_Order_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order_List, _CompanyCode, EditRecordID)
                    ' This flag makes the next grid event show the stored grand total once,
                    ' instead of the one recalculated from the grid.
                    flag = True
                End If
            End If


        Catch ex As Exception
            Msg(ex.ToString)
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        Msg(BarButtonItem4.Tag)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Saving needs an invoice ID and passing validation; then saveinventory,
        ' Linq_Management_ForNew and save("") run in that order inside the wait indicator.
        If TextEdit1.Text = "" Then
            Msg("Please Enter Invoice ID")
            Exit Sub
        End If
        If DxValidationProvider1.Validate = True Then
            WaitStart()
            saveinventory()
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub
    ''' <summary>
    ''' Recalculates the focused row only. Example: per-unit discount 5, quantity 10, rate 100 gives
    ''' TotalDiscount 50 and TaxableValues 1000 - 50 = 950; with CGST 9, SGST 9 and CESS 1 that is
    ''' 85.5 + 85.5 + 9.5, so TotalAmt is 1130.5.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)

        ' A ribbon caption equal to the company's state means the purchase is within the state, so
        ' CGST and SGST apply and IGST is zero; otherwise only IGST applies. This keeps the three
        ' amounts from being charged together.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, ((GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100))
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100))
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If

        ' Cess is charged on the taxable value whichever branch was taken.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100))

        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))

        Dim TotalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The line total is the taxable value, which already has the discount taken off, plus all
        ' four tax amounts.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTax)

        ' The grand total text box is refreshed from GetTotal on the line-total column after every
        ' recalculation.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            ' In edit mode the stored grand total overwrites the recalculated one just once after
            ' loading, because flag is cleared right afterwards; a null Grand_Total shows as 0.
            If formMode = Mode.ChangeAttenstion Then
                If Me.flag = True Then

                    Dim db As New LanroVel.DataClasses1DataContext
                    Dim savedBill = (From i In db.Purchase_Invoice_Orders
                                Where i.id = EditRecordID
                                Order By i.id Descending
                                Select i).FirstOrDefault
                    If savedBill IsNot Nothing Then
                        If savedBill.Grand_Total Is Nothing = False Then
                            txtGrandtot.Text = CDbl(savedBill.Grand_Total)
                        Else
                            txtGrandtot.Text = 0
                        End If
                    End If
                    Me.flag = False
                End If
            End If
        Catch ex As Exception
            ' Any failure here is shown with its own details.
            Msg(ex.ToString)
        End Try
    End Sub

    Private Sub GridView1_BeforeLeaveRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            ' This does the same work as the focused-column handler, but any error is reported as
            ' "Item Not Found" instead of with its details.
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If formMode = Mode.ChangeAttenstion Then
                If Me.flag = True Then

                    Dim db As New LanroVel.DataClasses1DataContext
                    Dim savedBill = (From i In db.Purchase_Invoice_Orders
                                Where i.id = EditRecordID
                                Order By i.id Descending
                                Select i).FirstOrDefault
                    If savedBill IsNot Nothing Then
                        If savedBill.Grand_Total Is Nothing = False Then
                            txtGrandtot.Text = CDbl(savedBill.Grand_Total)
                        Else
                            txtGrandtot.Text = 0
                        End If
                    End If
                    Me.flag = False
                End If
            End If
        Catch ex As Exception
            Msg("Item Not Found")
        End Try
    End Sub
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        ' s is used late-bound through its Properties, and the value comes from the focused row of
        ' the editor's popup grid view, not from the main grid.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(s.Properties.View, DevExpress.XtraGrid.Views.Grid.GridView)
        GetFromSearchLookup = view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' Nothing is passed as the event args; BeforeLeaveRow never reads them, so the same
        ' recalculation and commit run.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
