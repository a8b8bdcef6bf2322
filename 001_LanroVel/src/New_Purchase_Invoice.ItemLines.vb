' Manages the item lines of a purchase invoice grid. Picking an item from the search lookup fills
' the row's type, HSN/SAC, quantity, discount, rate, description and tax percentages from the
' lookup's selected row. LeaveOrEditvalueEvent then derives the discount, taxable value, tax
' amounts and line total, and refreshes the grand total; it runs whenever the grid's focused
' column changes or a row is left. In edit mode, while flag is set, the grand total is replaced
' once by the saved invoice's value. A separate helper sets DateEdit2 from DateEdit1 plus a spin
' count of days, months or years.
Imports System.Data.SqlClient
Imports LanroVel.DataClasses1DataContext
Imports Microsoft
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Recomputes the row in a fixed order, because each step reads the value written just before
    ''' it: total discount, then taxable value, then tax amounts, then line total. Example: rate
    ''' 100, quantity 3, per-unit discount 5 gives total discount 15 and taxable 300 - 15 = 285.
    ''' With SGST 9% and CGST 9% that adds 25.65 each, so with no CESS the total is 336.3.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)


        ' A ribbon caption equal to the company state counts as intra-state and uses SGST plus
        ' CGST; anything else uses IGST only. The unused tax amounts are set to zero so a row does
        ' not keep amounts from the other case.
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

        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim TotalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The discount is already removed from the taxable value, so the line total is only
        ' taxable value plus all four tax amounts.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTax)

        txtGrandtot.Text = GetTotal(colTotalAmt_)

    End Sub


    ''' <summary>
    ''' Moving to another column recomputes the row, resizes the columns and commits the row's
    ''' edits.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()

            ' When editing a saved invoice with flag set, the recomputed grand total is
            ' overwritten by the stored Grand_Total, or 0 if it is null. Clearing flag limits this
            ' to the first event after flag was set.
            If formMode = Mode.EditRow Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    Dim bills = From i In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i
                    Dim savedBill = bills.FirstOrDefault
                    If (savedBill IsNot Nothing) Then
                        If (savedBill.Grand_Total IsNot Nothing) Then
                            txtGrandtot.Text = savedBill.Grand_Total
                        Else
                            txtGrandtot.Text = 0
                        End If
                    End If

                    flag = False
                End If
            End If
        Catch ex As Exception
            ' Any failure while recomputing totals or reading the invoice shows its own details.
            Msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same recompute, commit and one-time grand-total load as the focused-column handler.
    ''' Here any exception shows a fixed message instead of its details.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()

            If formMode = Mode.EditRow Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    Dim bills = From i In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i
                    Dim savedBill = bills.FirstOrDefault
                    If (savedBill IsNot Nothing) Then
                        If (savedBill.Grand_Total IsNot Nothing) Then
                            txtGrandtot.Text = savedBill.Grand_Total
                        Else
                            txtGrandtot.Text = 0
                        End If
                    End If

                    flag = False
                End If
            End If
        Catch ex As Exception
            Msg("Item Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' The sender is used late-bound: its Properties.View is the dropdown's grid. The value is read
    ''' from that grid's focused row, which is the entry the user chose, under the given column
    ''' name.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        Dim value As Object

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        value = view.GetRowCellValue(view.FocusedRowHandle, col)

        Return value
    End Function


    ''' <summary>
    ''' Fills the focused invoice row from the chosen lookup entry, but only when the validation
    ''' provider passes; otherwise the editor is closed and the user is asked to fill data.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged


        Try

            If DxValidationProvider1.Validate Then

                Dim itemText = GridView1.GetFocusedRowCellDisplayText(colItem)
                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
                Dim discountText As String
                Dim priceText As String

#Region "Disable Compare Date in Existing "
                ' An expired item only raises a warning and is still added. An ExpireDate that
                ' fails conversion is ignored by the empty Catch.
                Try
                    Dim CurrentDate As Date = Now
                    Dim ItemDate As Date = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))

                    If CurrentDate >= ItemDate Then
                        Msg("W:Item Date expired")
                    End If

                Catch ex As Exception

                End Try
#End Region

                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                ' Every new pick resets quantity to 1, which the tax-inclusive rate below relies
                ' on.
                SetRowValue(GridView1, colQuantity, 1)

                ' A missing discount becomes 0.0 so later arithmetic has a number.
                discountText = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
                If discountText = "" Then
                    SetRowValue(GridView1, col1discount, 0.0)
                Else
                    SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
                End If

                Try
                    ' For tax-inclusive purchase prices, IGST is stripped from the price and the
                    ' line discount is added back. LeaveOrEditvalueEvent later subtracts that
                    ' discount again. Example: price 118, IGST 18 gives 118 / 1.18 = 100. With
                    ' discount 5 and quantity 1, the rate is 105, and the taxable value becomes
                    ' 105 - 5 = 100. IGST is used here even for intra-state rows.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim priceWithoutTax As Double = 0.0
                        Dim purchaseRate As Double = 0.0

                        priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                        purchaseRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + priceWithoutTax), 2)

                        SetRowValue(GridView1, col1rate, purchaseRate.ToString)
                        Dim purchaseRateText As String = purchaseRate.ToString
                        alert(Me, "Purchase value included", "This item current prise is " + GetFromSearchLookup(sender, "Purchase Price").ToString + ". But now it is " + purchaseRateText)
                    Else
                        priceText = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                        If priceText = "" Then
                            SetRowValue(GridView1, col1rate, 0.0)
                        Else
                            SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                        End If
                    End If
                Catch ex As Exception
                    priceText = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                    If priceText = "" Then
                        SetRowValue(GridView1, col1rate, 0.0)
                    Else
                        SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                End Try


                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
                ' A visible IGST column selects inter-state rates: IGST is copied and CGST/SGST
                ' are zeroed; otherwise IGST is zeroed and CGST/SGST are copied. The comparison
                ' with "0.00" is numeric, so a zero rate is stored as 0.0.
                If colIGST.Visible = True Then
                    Dim igstRate = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                    If igstRate = "0.00" Then
                        SetRowValue(GridView1, colIGST, 0.0)
                    Else
                        SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    End If

                    SetRowValue(GridView1, colCGST, 0)
                    SetRowValue(GridView1, colSGST, 0)
                Else

                    SetRowValue(GridView1, colIGST, 0)

                    Dim cgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                    If cgstRate = "0.00" Then
                        SetRowValue(GridView1, colCGST, 0.0)
                    Else
                        SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                    End If

                    Dim sgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                    If sgstRate = "0.00" Then
                        SetRowValue(GridView1, colSGST, 0)
                    Else
                        SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                    End If

                End If

                ' CESS is copied in both cases.
                Dim cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
                If cessRate = "0.00" Then
                    SetRowValue(GridView1, colCESS, 0)
                Else
                    SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
                End If


                ' Moving focus to the third visible column and back to the first raises
                ' FocusedColumnChanged, whose handler recomputes the row's amounts. Committing and
                ' adding a new row then readies the grid for the next item.
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns.Item(2)
                GridView1.ShowEditor()

                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns.Item(0)
                GridView1.ShowEditor()


                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()
            Else
                GridView1.HideEditor()
                Msg("Fill Data")
            End If



        Catch ex As Exception
            Msg("Error")
        End Try

    End Sub


    ''' <summary>
    ''' Removes every row whose item displays as "No Item". The loop runs backwards so a deletion
    ''' does not shift rows that are still to be checked.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged

        For i As Integer = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next

#Region "Date Time"

        ' Reapplied on each row-count change: DateTime columns get a long date format, and Double
        ' columns get two decimals plus a summed footer.
        For Each column As GridColumn In GridView1.Columns

            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"


            End If

            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"


                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"

            End If

        Next

#End Region


    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick


        ' The "new" button adds a row and opens the editor on the first visible column. Any other
        ' button deletes the selected rows.
        If e.Button.Properties.Caption = "new" Then
            GridView1.AddNewRow()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns.Item(0)
            GridView1.ShowEditor()
        Else
            Dim InvoiceID As Integer

            ' A blank invoice code becomes 0, and only lines with a non-zero code are recorded in
            ' iDeletedDictionary. That limits the record to lines that already belong to a saved
            ' invoice, with their item and quantity.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                InvoiceID = 0

            Else
                InvoiceID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If


            Dim DeletedItem As DeletedList = New DeletedList() With {
                .ItemID = GridView1.GetFocusedRowCellValue(colItem),
                .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
                .InvoicrID = InvoiceID
             }

            If DeletedItem.InvoicrID <> 0 Then
                iDeletedDictionary.Add(DeletedItem)
            End If

            GridView1.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' After the new-business form is opened, the Business table is refilled for the current
    ''' company so its list reflects any addition.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)

        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

    End Sub

    ''' <summary>
    ''' Index 0 adds days, 1 adds months and 2 adds years; any other index leaves DateEdit2
    ''' unchanged. Example: a spin value of 30 with index 0 puts DateEdit2 thirty days after
    ''' DateEdit1. The spin text is converted implicitly to a number.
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
    ''' <summary>
    ''' Either input changing recomputes the end date.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged

        change()

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    ''' <summary>
    ''' The glyph button opens the flyout beside the cursor, focuses the spin editor and recomputes
    ''' the date at once.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind() = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position)
            SpinEdit1.Focus()
            change()
        End If

    End Sub

    ''' <summary>
    ''' After the new-item form is opened, the Item table is refilled for the current company so the
    ''' lookup can offer the new item.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub
End Class
