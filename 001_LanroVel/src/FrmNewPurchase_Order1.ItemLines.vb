' Manages the item lines of a purchase form's grid. Picking an item in the search lookup copies
' its type, HSN/SAC, description, discount, rate and tax percentages into the focused row, then
' starts a new row. Each time focus leaves a column or row, LeaveOrEditvalueEvent recomputes that
' row's discount, taxable value, tax amounts and total, and refreshes the grand total box. In
' ChangeAttenstion mode, while flag is True, the first recalculation is followed by showing the
' Grand_Total stored on the saved purchase invoice, and then flag is cleared. Other handlers
' delete rows, recording removed lines that carry an order id; they also derive a due date from a
' count and unit, and pin columns.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works on the focused row in a fixed order, because each step reads cells written by the step
    ''' before. Example: rate 100, quantity 2 and unit discount 5 give a total discount of 10 and a
    ''' taxable value of 190. In-state with CGST 9 and SGST 9, each tax is 17.1 and IGST is 0. With
    ''' CESS 0 the row total is 224.2.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)
        ' The selected state is read from the ribbon's document caption, so whatever sets that
        ' caption decides which tax split is used.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then  '' Calculating the Tax Amount If Selected State is same
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else '''' Calculating the Tax amount if selected state is another state
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS is charged on the taxable value in both branches.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim TotalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The discount was already subtracted once inside the taxable value, so the row total only
        ' adds the summed tax to it.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTax)
        ' The grand total box is refreshed from GetTotal over the total column after every row
        ' recalculation.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub
    ''' <summary>
    ''' Moving between cells recalculates the row, fits column widths and commits the row's edits
    ''' before the saved-total check.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()

            ' This runs once per edit session. While editing a saved record with flag still True,
            ' the computed total is replaced by the stored Grand_Total, and clearing flag lets
            ' later recalculations show the live sum.
            If formMode = Mode.ChangeAttenstion And flag = True Then
                Dim db As New DataClasses1DataContext
                ' Filtering on id yields at most one record. If none exists, FirstOrDefault
                ' returns Nothing and the computed total stays.
                Dim savedBill = (From i As Purchase_Invoice In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                If savedBill IsNot Nothing Then
                    txtGrandtot.Text = savedBill.Grand_Total
                End If
                flag = False

            End If
        Catch ex As Exception
            Msg(ex.ToString)
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Repeats the column-change sequence before focus leaves a row, so the row's amounts are final
    ''' when the user moves on. e.Allow is not touched, so the move still proceeds after an error.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If formMode = Mode.ChangeAttenstion And flag = True Then
                Dim db As New DataClasses1DataContext
                Dim savedBill = (From i As Purchase_Invoice In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                If savedBill IsNot Nothing Then
                    txtGrandtot.Text = savedBill.Grand_Total
                End If
                flag = False

            End If

        Catch ex As Exception
            Msg("Item Not Found")
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Reads the named column from the row focused in the lookup editor's popup grid view. s is
    ''' late-bound, so it must expose Properties.View, and col must match a column of the lookup's
    ''' data.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Dim Value As Object = view.GetRowCellValue(view.FocusedRowHandle, col)
        Return Value

    End Function


    ''' <summary>
    ''' Runs when an item is chosen. The row is filled only if the validation provider passes;
    ''' otherwise the editor is closed.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged

        Try
            If DxValidationProvider1.Validate() Then
                Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)
                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
                Try
                    ' The expiry check only warns. A value that cannot convert to a date falls
                    ' into the empty Catch, so no warning appears.
                    If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                        Msg("W:Item Date expired")
                    End If
                Catch ex As Exception

                End Try

                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                ' Quantity is reset to 1 on every pick, and the tax-inclusive rate below reads
                ' that value.
                SetRowValue(GridView1, colQuantity, 1)
                Dim discountText As String = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
                ' A blank discount is stored as 0.
                If discountText = "" Then SetRowValue(GridView1, col1discount, 0.00) Else SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
                Try
                    ' When the purchase price includes tax, the tax is removed using the IGST
                    ' rate, whichever state applies. Price 118 with IGST 18 gives 100. Discount
                    ' times quantity is then added back, so discount 5 and quantity 1 give a rate
                    ' of 105.00, rounded to two places.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim priceWithoutTax = 0.0
                        Dim purchaseRate = 0.0
                        priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                        purchaseRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + priceWithoutTax), 2)


                        SetRowValue(GridView1, col1rate, purchaseRate.ToString)
                        Dim purchaseRateText = purchaseRate.ToString
                        alert(Me, "Purchase value included", "This item current prise is " & GetFromSearchLookup(sender, "Purchase Price").ToString & ". But now it is " & purchaseRateText)
                    Else
                        Dim priceText As String = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                        If priceText = "" Then SetRowValue(GridView1, col1rate, 0.00) Else SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                Catch ex As Exception
                    ' If the tax-inclusive path throws, for example on a non-boolean flag or a
                    ' non-numeric IGST, the stored purchase price is used as is, and a blank price
                    ' becomes 0.
                    Dim priceText As String = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                    If priceText = "" Then SetRowValue(GridView1, col1rate, 0.00) Else SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                End Try


                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
                ' The visibility of colIGST chooses the rate set. Visible copies IGST and zeroes
                ' CGST and SGST; hidden does the reverse. Comparing a Double with "0.00" converts
                ' the string, so an exact zero writes 0 and any other rate copies the source cell.
                If colIGST.Visible = True Then
                    Dim igstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                    If igstRate = "0.00" Then SetRowValue(GridView1, colIGST, 0.00) Else SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    SetRowValue(GridView1, colCGST, 0)
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colIGST, 0)
                    Dim cgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                    If cgstRate = "0.00" Then SetRowValue(GridView1, colCGST, 0.00) Else SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))

                    Dim sgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                    If sgstRate = "0.00" Then SetRowValue(GridView1, colSGST, 0) Else SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))

                End If

                ' CESS is copied in both cases. A value that cannot convert sends control to the
                ' outer Catch after the earlier cells were already written.
                Dim cessRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))

                If cessRate = "0.00" Then SetRowValue(GridView1, colCESS, 0) Else SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))

                ' Focusing the third and then the first visible column fires FocusedColumnChanged,
                ' so the row is recalculated before it is committed and a fresh row is added for
                ' the next item.
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                GridView1.ShowEditor()
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                GridView1.ShowEditor()
                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()

            Else

                GridView1.HideEditor()
                Msg("Fill Data")
            End If
        Catch ex As Exception

            Msg("Error")
            Exit Sub

        End Try


    End Sub

    ''' <summary>
    ''' Walks backwards so deleting a "No Item" row does not shift indexes still to be visited. Date
    ''' and Double columns then get display formats, and Double columns also get a sum footer.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        For i = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"

            End If

        Next

    End Sub

    ''' <summary>
    ''' "New" adds a row and opens the first visible column's editor. Any other button deletes the
    ''' selected rows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick


        If e.Button.Properties.Caption = "New" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)

            GridView1.ShowEditor()
            Exit Sub
        End If

        Dim OrderId As Integer
        ' A blank order id counts as 0, which marks a line never saved to an order.
        If Convert.ToString(GridView1.GetFocusedRowCellValue(ColOrder_Id)) = "" Then
            OrderId = 0
        Else
            OrderId = GridView1.GetFocusedRowCellValue(ColOrder_Id)

        End If

        ' Blank item or quantity cells become 0. Only the focused row's values are captured, even
        ' when more rows are selected.
        Dim DeletedItem = New DeletedList With {
               .ItemID = If(Convert.ToString(GridView1.GetFocusedRowCellValue(colItem)) = "", 0, GridView1.GetFocusedRowCellValue(colItem)),
               .ItemQuantity = If(Convert.ToString(GridView1.GetFocusedRowCellValue(colQuantity)) = "", 0, GridView1.GetFocusedRowCellValue(colQuantity)),
                .OrderID = OrderId
               }
        ' Only lines with an order id are added to iDeletedDictionary; unsaved lines are just
        ' removed from the grid.
        If DeletedItem.OrderID = 0 Then
        Else
            iDeletedDictionary.Add(DeletedItem)

        End If
        GridView1.DeleteSelectedRows()


    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' After the child form is opened, the Business table is refilled for the current company
        ' code so the lookup can list newly added businesses.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the spin count in the chosen unit: index 0 is days, 1
    ''' months and 2 years. For example, 15 Jan plus 2 months gives 15 Mar. Any other index leaves
    ''' DateEdit2 unchanged, and non-numeric spin text throws on conversion.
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

    Private Sub SpinEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the flyout at the cursor. Focus goes to the count and the
        ' due date is recomputed at once.
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph) Then

            FlyoutPanel2.ShowBeakForm(Cursor.Position)

            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' The Item table is refilled for the current company code after the new-item form is
        ' opened, so the item lookup can list additions.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub
    Private Sub New_Purchase_Invoice_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Focuses TextEdit2, runs validation so empty required fields show at once, and keeps the
        ' grand total as it was on first display in OldValue.
        Try
            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
        Catch ex As Exception
            Msg("Error")
            Exit Sub
        End Try
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged

        ' Checking pins the item column to the left edge while scrolling; unchecking releases it.
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        ' Checking pins the row-total column to the right edge; unchecking releases it.
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

End Class
