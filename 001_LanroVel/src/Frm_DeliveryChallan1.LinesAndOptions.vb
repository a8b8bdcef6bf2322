' Keeps each delivery challan line's money consistent and handles the screen's line editing and
' options. Whenever focus leaves a row, leaves the grid or changes column, LeaveOrEditvalueEvent
' recomputes the focused line from its rate, discount, quantity and tax percentages, and then the
' row is committed. Picking an item fills a line from the search lookup. The ribbon buttons rely
' on that same column hop to commit the line before validating or saving. Deleting a saved line
' queues it in the shared DeletedItems list. The remaining handlers set the end date of a period,
' refresh lookups and pin or show columns.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reloads the current company's numbering settings (prefix and length) from the database, so
    ''' the note code made in New uses the latest values.
    ''' </summary>
    Sub ModuleGeneralSetting()
        Dim com = (From i In New DataClasses1DataContext().Companies Where i.id = _CompanyCode).FirstOrDefault
        ' With no matching company row, the earlier _InvoiceLength and _DeliveryChallanPrefix
        ' values stay as they were.
        If com IsNot Nothing Then
            _InvoiceLength = com.Invoice_Length
            _DeliveryChallanPrefix = com.DelivryChallan_Perfix
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus between two columns raises FocusedColumnChanged, which recomputes and
        ' commits the current row before validation.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        ' Validation runs only after the line is committed, so a failed rule stops before anything
        ' is saved; WaitStart and WaitStop bracket the save.
        If DxValidationProvider1.Validate = False Then Exit Sub
        WaitStart()
        save("")
        WaitStop()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Uses the same commit step as the save button: the column hop raises
        ' FocusedColumnChanged, so the focused line is recomputed before the button's Tag text is
        ' shown.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The same commit step runs here before this button's Tag text is shown.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub

    ''' <summary>
    ''' Each derived cell is written back before the next step reads it, so the order of the steps
    ''' matters: discount, then taxable value, then the tax amounts, then the total.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()

        ' The discount is per unit, so the line discount grows with quantity: 5 off each of 2
        ' units gives 10.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        ' The taxable value is the gross amount less the line discount: rate 100 × 2 − 10 = 190.
        SetRowValue(GridView1, colTaxableValues, ((GetRowValue(GridView1, col1rate)) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' When the ribbon's document caption equals the company's state, SGST and CGST apply and
        ' IGST is zeroed; otherwise only IGST applies and the other two are zeroed.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            ' With 9% SGST and 9% CGST on 190, each amount comes to 17.1.
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS applies in both branches: 1% of 190 adds 1.9.
        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)
        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim total_tax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The line total is the taxable value plus all four tax amounts, so 190 + 17.1 + 17.1 +
        ' 1.9 = 226.1; the discount is already inside the taxable value.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + total_tax)
    End Sub

    ''' <summary>
    ''' Recomputes the line before focus leaves it, fits the columns, and commits the edit so the
    ''' bound row holds the computed values.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' A column change inside a row does the same, which is what the button handlers and the item
    ''' lookup rely on to commit a line.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' The row handler never reads its event arguments, so Nothing is passed.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub

    ''' <summary>
    ''' The "new" button opens a fresh line with its first column in edit mode; any other button
    ''' removes the focused line.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim HeaderID As Integer
            ' A line not yet saved under a challan has no code, so HeaderID stays 0.
            If Convert.ToString(GridView1.GetFocusedRowCellValue(colInvoiceCode)) = "" Then
                HeaderID = Nothing
            Else
                HeaderID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            Dim NewDeletedItem As New DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .ChallanID = HeaderID}
            ' ChallanID is read as a Boolean here, so only a nonzero id, meaning a line already
            ' stored under a challan, is queued in DeletedItems; unsaved lines just leave the
            ' grid.
            If NewDeletedItem.ChallanID Then
                DeletedItems.Add(NewDeletedItem)
            End If
            GridView1.DeleteSelectedRows()
        End If

    End Sub

    ''' <summary>
    ''' Reads a field by name from the row focused in the editor's popup view; s is late bound, so
    ''' it must be an editor whose Properties expose a View.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = s.Properties.View
        Dim val = view.GetRowCellValue(view.FocusedRowHandle, col)
        Return val
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged

        If DxValidationProvider1.Validate = True Then

            Dim cess As Double
            Dim discount As String
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)

            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                ' A value that cannot convert to a date throws and the warning is skipped;
                ' otherwise an expiry at or before now shows the warning.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then

                    GlobalModule.Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try


            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Each new item starts at quantity 1, which the tax-inclusive rate below multiplies
            ' by.
            SetRowValue(GridView1, colQuantity, 1)

            discount = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            ' An empty discount becomes 0, so the later arithmetic reads a number.
            If discount = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If


            Try
                ' For a tax-inclusive price, the tax is taken out at the item's IGST rate, and the
                ' per-unit discount is added back, because LeaveOrEditvalueEvent subtracts it
                ' again. For example, price 118, discount 10 and IGST 18 give 108 / 1.18 = 91.53,
                ' so the rate is 101.53; the line then works out to taxable 91.53 plus 16.47 tax,
                ' which is 108.
                If ((GetFromSearchLookup(sender, "Sell Include Tax")) = True) Then
                    Dim rateText As String
                    Dim calculatedRate As Double = 0
                    Dim priceWithoutTax As Double = 0
                    priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    calculatedRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + priceWithoutTax), 2)
                    SetRowValue(GridView1, col1rate, calculatedRate)
                    rateText = calculatedRate.ToString
                    GlobalModule.alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + rateText)

                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If

            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' The visible tax columns decide the split: if IGST is shown, the line takes the
            ' item's IGST and zeroes CGST and SGST; otherwise IGST is zeroed and CGST and SGST are
            ' copied.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)

            Else
                SetRowValue(GridView1, colIGST, 0)
                Dim cgst As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                ' The string is compared as the number 0, so a zero rate is written as 0.0 and any
                ' other rate is copied from the lookup.
                If cgst = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If
                Dim sgst As Double = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                If sgst = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If

            End If


            cess = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
            If cess = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle


            ' Hopping to the third visible column and back raises FocusedColumnChanged twice, so
            ' the line is recomputed with its new rate and taxes before it is committed and a
            ' fresh row opens for the next item.
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()


        Else

            ' Validation failed, so the lookup is reset and the item is not filled in. The reset
            ' comes back here once with no item, which shows nothing.
            If CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue Is Nothing Then Exit Sub
            CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
            GlobalModule.Msg("Business Name not available")


        End If


    End Sub

    ''' <summary>
    ''' Walks the rows backwards so that deleting one does not shift the indexes still to be
    ''' checked; lines whose item shows "No Item" are removed.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer = 0
        For i = GridView1.RowCount - 1 To 0 Step -1
            ' Traverse the RowCount
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Every count change also reapplies the formats: DateTime columns show a long date, and
        ' Double columns show two decimals with a footer sum.
        For Each col As GridColumn In GridView1.Columns
            If (col.ColumnType.ToString() = "System.DateTime") Then
                col.DisplayFormat.FormatType = FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If (col.ColumnType.ToString() = "System.Double") Then
                col.DisplayFormat.FormatType = FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"

                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the child form, the company's business table is refilled so the lookup can list a
        ' newly added business.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' After the child form, the company's item table is refilled so the item lookup can list a
        ' newly added item.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position)
    End Sub

    ''' <summary>
    ''' Sets the end date to the start date plus SpinEdit1's count, in the unit chosen in
    ''' ComboBoxEdit1: index 0 means days, 1 months and 2 years. A count of 3 with index 1 moves
    ''' three months on, and any other index leaves DateEdit2 unchanged.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select
    End Sub

    Private Sub SpinEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' The glyph button opens the period flyout and at once applies the current count and unit
        ' to the end date.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            ' Copies TextEdit4's text into TextEdit3, which the alert calls the billing address.
            TextEdit3.Text = TextEdit4.Text
            GlobalModule.alert(Me, "Copyied", "Shipping Address copied to billing address.")


        End If
    End Sub

    ''' <summary>
    ''' On show, validation marks any empty required fields, and OldValue keeps the grid's total
    ''' amount as it was when the form opened.
    ''' </summary>
    Private Sub New_Sale_Invoice_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        DxValidationProvider1.Validate()
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pins the item column to the left so it stays visible while the grid scrolls
            ' sideways.
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            ' Pins the line total to the right edge in the same way.
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then

            ' Shows Type and HSN/SAC at visible positions 4 and 5; hiding them again does not
            ' clear the values they hold.
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5

        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

End Class
