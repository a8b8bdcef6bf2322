' Edits one purchase order: a header row bound through Purchase_Invoice_OrderBindingSource, with
' its line items in GridView1. Picking a party in TextEdit2 fills both addresses and enables the
' Role and GST Tin buttons. It also clears the lines and chooses SGST/CGST or IGST columns by
' comparing the party's state with _CompanyState, storing that state in the ribbon caption.
' Changing the focused column, leaving a row or leaving the grid runs LeaveOrEditvalueEvent, which
' recalculates the focused line and the grand total. save writes header totals, then updates
' company, header and lines in that order, stamping the lines with the header id between the last
' two.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports LanroVel.GlobalModule

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' noclose equal to "noclose" keeps the form open after a successful save; any other value
    ''' closes it. Quantity is first copied into LastQuantity on every grid row so the saved lines
    ''' carry it.
    ''' </summary>
    Public Sub save(ByVal noclose As String)
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next

        GridView1.EndUpdate()

        'Setting new value forcefully for email
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Company Code", _CompanyCode)
        ' Header totals are column sums from GetTotal. Total Tax adds the four tax sums, e.g. IGST
        ' 18 + SGST 0 + CGST 0 + CESS 2 = 20.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total comes from the text box, not a column sum; it holds the sum of colTotalAmt_
        ' or, in edit mode, the stored bill's value.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Grand Total", txtGrandtot.Text)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "User_ID", _UserName)


        'Month
        Dim MonthNames() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' DateTime.Month runs 1 to 12, so 1 is subtracted to index the array; March (3) gives
        ' index 2, "March".
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Month", MonthNames(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Year", DateEdit1.DateTime.Year)


        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try


        ' Each step has its own Try. A failed company update does not stop the later steps; a failed
        ' header update is reported, and the lines below are not saved.
        Try
            Me.Validate()
            Purchase_Invoice_OrderBindingSource.EndEdit()
            ' The header is updated before its id is read below; if this fails the method returns,
            ' so lines are never saved against an unsaved header.
            Purchase_Invoice_OrderTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try

        ' Every line gets this header id in Order_Id before the detail update, which is what ties
        ' the lines to the header.
        Dim ParentId = GetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, ColOrder_Id, ParentId)
        Next
        'Setting detail table too
        Try
            Me.Validate()
            Purchase_Invoice_Order_ListBindingSource.EndEdit()
            Purchase_Invoice_Order_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order_List)
            ' The empty branch is the "noclose" case; the form closes only after the detail update
            ' succeeds.
            If noclose = "noclose" Then
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub


    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick

        ' Only the glyph button copies; TextEdit4 holds the shipping address and TextEdit3 the
        ' billing one.
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph) Then
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If

    End Sub

    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' LookUpColumn returns "" when no party is selected or the field is unreadable, so both
        ' buttons are disabled in that case.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem4.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem4.Tag <> "" Then
            BarButtonItem4.Enabled = True
        Else
            BarButtonItem4.Enabled = False
        End If

        ' Same state as the company means intra-state tax, so SGST and CGST columns show and IGST
        ' hides; any other state, including "", does the reverse.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hiden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visibled", "You're going to sale item to different country")
            End If

        End If

        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Role", LookUpColumn(sender, "Role"))

        'change state for check with item and sale company
        If TextEdit2.Text <> "" Then
            ' The caption stores the party's state; LeaveOrEditvalueEvent compares it with
            ' _CompanyState to choose which taxes to compute.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If


        ' Both branches delete every grid line, so changing the party discards entered items; only
        ' whether saving is enabled differs.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            GridView1.DeleteSelectedRows()
            WindowsUIButtonPanel1.Enabled = True 'enable to save or cencel
        Else
            GridView1.SelectAll()
            GridView1.DeleteSelectedRows()
            WindowsUIButtonPanel1.Enabled = False 'disable saving or cencel without selecting Purchase order
        End If


    End Sub


    ''' <summary>
    ''' Casts sender to LookUpEdit, finds the data-source row for its current key and returns the
    ''' named field. Any exception, such as no matching row or a DBNull that cannot convert to
    ''' String, yields "".
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim Lookup As LookUpEdit = sender
            Dim sourceRowDataArr As DataRowView = Lookup.Properties.GetDataSourceRowByKeyValue(Lookup.EditValue)
            Return sourceRowDataArr(Field)
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub New_Purchase_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Computed columns get gray text, a header image and a caption from the field name
            ' with each underscore turned into a dot.
            For Each Col As GridColumn In New GridColumn() {colTotalDiscount, _
                                                           colTaxableValues, _
                                                           colCGSTAmt_, _
                                                           colSGSTAmt_, _
                                                           colIGSTAmt_, _
                                                           colIGSTAmt_, _
                                                           colType, colCESSAmt_, _
                                                           colTotalAmt_}
                Col.AppearanceCell.ForeColor = Color.DarkGray
                Col.Image = My.Resources.BuildingBlocksSaveHeader
                Col.Caption = Col.FieldName.ToString().Replace("_", ".")


            Next

            ' The Leave handler is attached here instead of by a Handles clause.
            AddHandler GridControl1.Leave, New EventHandler(AddressOf GridControl1_Leave)

            'Itemname
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Purchase Include Tax").Caption = "Include Tax"

            ' Groups the popup rows by Type and keeps every group expanded so items are visible
            ' without clicking.
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
        Catch ex As Exception
            Msg(ex.ToString)
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Tag holds the Role text stored when the party was chosen.
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Tag holds the GST Tin text stored when the party was chosen.
        Msg(BarButtonItem4.Tag)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' An empty Invoice ID stops the save before validation runs. save("") then closes the form
        ' once the lines are stored.
        If TextEdit1.Text = "" Then
            Msg("Please Enter Invoice ID")
            Exit Sub
        End If
        If DxValidationProvider1.Validate Then
            WaitStart()
            save("")
            WaitStop()
        End If

    End Sub

    ''' <summary>
    ''' Recalculates only the focused line. Example: rate 100, quantity 2, per-unit discount 5 gives
    ''' discount 10 and taxable 190. Intra-state at 9% SGST and 9% CGST gives 17.1 each, with IGST
    ''' 0. With CESS 0 the line total is 190 + 34.2 = 224.2.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()

        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)

        ' Inter-state lines zero SGST and CGST, and intra-state lines zero IGST, so a line never
        ' keeps both kinds from an earlier state.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If

        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)

        Dim taxableLessDiscount = Val(GetRowValue(GridView1, colTaxableValues)) - (Val(GetRowValue(GridView1, colTotalDiscount)))
        Dim TotalTax = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' Line total is taxable value plus all taxes; the discount is already taken out of the
        ' taxable value.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTax)
        ' Grand total is the sum of line totals across all rows, not just the focused one.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged


        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            ' In edit mode with flag set, the grand total is replaced once by the stored bill's
            ' Grand_Total, read through LINQ. flag is then cleared so later recalculations keep
            ' the computed sum.
            If formMode = Mode.EditRow Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    ' Filtering on one id and taking the first result gives that record, or
                    ' Nothing when it is absent, which leaves the text box unchanged.
                    Dim savedBill = (From i In db.Purchase_Invoice_Orders Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                    If savedBill Is Nothing = False Then
                        txtGrandtot.Text = savedBill.Grand_Total
                    End If

                    flag = False
                End If
            End If
        Catch ex As Exception
            Msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Same recalculation and one-time edit-mode reload as the focused-column handler, run before
    ''' the focus moves to another row; any failure is reported as "Item Not Found".
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If formMode = Mode.EditRow Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    Dim savedBill = (From i In db.Purchase_Invoice_Orders Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                    If savedBill Is Nothing = False Then
                        txtGrandtot.Text = savedBill.Grand_Total
                    End If

                    flag = False
                End If
            End If
        Catch ex As Exception
            Msg("Item Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' Reads a column of the focused row in a search lookup's popup view; s is late-bound, so it
    ''' must expose Properties.View.
    ''' </summary>
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView
        View = s.Properties.View
        Dim value = View.GetRowCellValue(View.FocusedRowHandle, col)
        GetFromSearchLookup = value
    End Function

    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' Passing Nothing for the arguments works because the row handler never reads e.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
