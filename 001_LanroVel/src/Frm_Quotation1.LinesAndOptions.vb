' Drives a quotation's line-item grid and its side options on a ribbon form. Saving validates,
' gives a new quotation a code one past the company's latest, then calls save. Leaving a row or
' changing the focused column recalculates that row's discount, taxable value, GST, cess and
' total. Picking an item fills its rate and tax columns, and deleting a row already tied to a
' saved quotation queues it in DeletedItems. A popup sets DateEdit2 as DateEdit1 plus a day, month
' or year offset. Shared state includes formMode, _CompanyCode, _QTPrefix, _InvoiceLength,
' CodeFormat, LastCodeNumber, DeletedItems and OldValue.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports LanroVel.GlobalModule
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "PopUp Menu for Gridview"
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Moving focus to column 1 and then back to 0 always changes the focused column at least
        ' once, even if column 1 already had focus. That raises FocusedColumnChanged, so the
        ' current row is recalculated and committed before validation runs.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate() Then


            GlobalModule.WaitStart()
            If formMode = Mode.NewRow Then
                'code to generate new Invoice ID

                Dim db As New DataClasses1DataContext
                ' Finds the company's most recent quotation by highest id; only its code is used,
                ' to work out the next number.
                Dim Last As Quotation = (From i As Quotation In db.Quotations
                                  Where i.Company_Code = _CompanyCode
                                  Order By i.id Descending).FirstOrDefault
                Dim Lastcode As String
                ' CodeFormat becomes a run of _InvoiceLength zeros, used as a custom numeric
                ' format that left-pads the number; a length of 4 gives "0000".
                CodeFormat.Clear()
                For i As Integer = 1 To _InvoiceLength
                    CodeFormat.Append("0")
                Next
                ' When the company has no quotation yet, neither Qt_Last nor the quotation ID is
                ' set here.
                If Last Is Nothing Then
                Else
                    Lastcode = Last.Quotation_ID
                    ' Drops the prefix and parses the rest as the number; with prefix "QT",
                    ' "QT0041" gives 41, and a non-numeric remainder makes CInt throw.
                    LastCodeNumber = CInt(Lastcode.Substring(Convert.ToInt32(_QTPrefix.Length)))
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", CDbl(LastCodeNumber.ToString) + 1)
                    ' Company Qt_Last becomes 42 and the quotation ID becomes "QT" plus 42
                    ' formatted as "0000", giving "QT0042".
                    SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", _QTPrefix + String.Format("{0:" & CodeFormat.ToString & "}", CDbl(LastCodeNumber.ToString) + 1))
                End If

            End If

            ' Runs only after the new code is in place, while the wait indicator started above is
            ' still showing.
            save("")
            GlobalModule.WaitStop()
        End If
    End Sub


    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Same focus shift as the save button, so the row is recalculated and committed before the
        ' message named by the button's Tag is shown.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub
    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        Msg(BarButtonItem2.Tag)
    End Sub

#End Region

    ''' <summary>
    ''' Each step reads cells written by the step before, so the order must stay. With rate 100,
    ''' quantity 3 and unit discount 5, total discount is 15 and taxable value is 285. At CGST 9 and
    ''' SGST 9, each tax amount is 25.65, and the total is 336.30.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(Me.GridView1, col1discount) * GetRowValue(Me.GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, GetRowValue(Me.GridView1, col1rate) * GetRowValue(Me.GridView1, colQuantity) - GetRowValue(Me.GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        ' The state shown in the ribbon caption decides the tax split: same state as the company
        ' uses CGST and SGST, anything else uses IGST; the unused pair is forced to 0.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, ((GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100))
            SetRowValue(GridView1, colCGSTAmt_, ((GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100))
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        SetRowValue(GridView1, colCESSAmt_, ((GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100))
        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim total_tax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' Discount was already taken out of the taxable value, so the total is the taxable value
        ' plus all four tax amounts.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + total_tax)

    End Sub
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        ' Commits the recalculated cells to the bound data source before focus moves on.
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub


    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button appends a row and opens the editor on its first visible column; any
        ' other button deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim HeaderID As Integer
            ' Rows that were never saved have no invoice code. They are removed from the grid
            ' without being added to DeletedItems.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
                HeaderID = 0
            Else
                HeaderID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            ' Records the item and quantity with the quotation code, so a deleted line from a
            ' saved quotation can be handled later.
            Dim NewDeletedItem As DeletedList = New DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem),
            .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
            .QuotationID = HeaderID}


            If NewDeletedItem.QuotationID <> 0 Then
                DeletedItems.Add(NewDeletedItem)
            End If
            GridView1.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' Reads a named column from the focused row of the lookup's dropdown grid; s is late-bound, so
    ''' it must be an editor whose Properties expose a View.
    ''' </summary>
    Public Function GetFromSearchLookup(s As Object, col As String)
        Dim val As Object
        Dim view As GridView = s.Properties.View
        val = view.GetRowCellValue(view.FocusedRowHandle, col)
        Return val
    End Function
    ''' <summary>
    ''' Runs when an item is chosen. Quantity is reset to 1, and the discount, rate, description and
    ''' tax rates come from the item record. If validation fails, the editor is closed and nothing
    ''' is filled.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        If DxValidationProvider1.Validate Then
            Dim cess As Double
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            ' Any failure to read or convert ExpireDate, such as an empty value, skips the expiry
            ' warning without stopping.
            Try
                Dim expiredate As Date = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))
                Dim currentdate As Date = Now
                If currentdate >= expiredate Then
                    Msg("W:" & "Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            SetRowValue(GridView1, colQuantity, 1)
            Dim discount As String = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            If discount = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' For tax-inclusive prices, the tax is removed using the IGST rate even for
                ' intra-state rows. The unit discount times quantity is then added back, because
                ' LeaveOrEditvalueEvent subtracts it again. Selling 118, discount 10, IGST 18
                ' gives (118-10)/1.18 = 91.53 and a rate of 101.53.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim calculatedRate As Double = 0.0
                    Dim priceWithoutTax As Double = 0.0
                    priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    calculatedRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax), 2)
                    SetRowValue(GridView1, col1rate, calculatedRate)
                    Dim rateText As String = calculatedRate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                ' Any error in the tax-inclusive path, such as a missing or non-numeric field,
                ' falls back to the plain selling price.
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try
            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' Here the visibility of the IGST column picks inter-state or intra-state rates,
            ' unlike the caption comparison in LeaveOrEditvalueEvent.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)

            Else
                SetRowValue(GridView1, colIGST, 0)
                Dim cgst As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                ' With late binding the string "0.00" converts to the number 0, so a zero rate is
                ' stored as a literal 0.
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

            ' Moving to column 2 and back to column 0 raises FocusedColumnChanged each time,
            ' recalculating the row from the new rates. The row is then committed and a fresh row
            ' is started for the next item.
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
            Msg("Business Name not available")
        End If
    End Sub
    Private Sub GridView1_RowCountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        Dim iRow As Integer = 0
        ' Walks backwards so deleting a row does not shift the indexes still to be visited.
        For iRow = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(iRow, colItem) = "No Item" Then
                GridView1.DeleteRow(iRow)
            End If
        Next

        ' Formatting is reapplied every time the row count changes: date columns show a long date,
        ' and Double columns show two decimals with a Sum footer.
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}" '<-- 2 decimal places
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens the new-business form as a child, then reloads the Business table for the current
        ' company.
        GlobalModule.Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Opens the add-item form as a child, then reloads the Item table for the current company.
        GlobalModule.Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Me.FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub

#Region "popurunonky"

    ''' <summary>
    ''' SpinEdit1's text is converted to a number and added to DateEdit1 as days, months or years.
    ''' AddMonths clamps to the month's end, so 31 January plus 1 month gives the last day of
    ''' February. Any other index leaves DateEdit2 unchanged.
    ''' </summary>
    Public Sub change()
        Select Case ComboBoxEdit1.SelectedIndex 'set date based on combobox selected index
            Case 0 'if combobox selected index is 0 then date part is day.
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text) 'add spinEdit1 value in byDays. 
            Case 1 'if ComboBox selected index is 1 then datepart is month. 
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text) 'add spinEdit1 value in byMonth.
            Case 2 'if ComboBox selected index is 2 then datepart is Year.
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text) 'add spinEdit1 value in byYear.
        End Select
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the offset popup; DateEdit2 is recomputed at once from the
        ' current settings.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            Me.FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            ' Copies TextEdit4 into TextEdit3 and then shows a confirmation alert.
            TextEdit3.Text = TextEdit4.Text
            GlobalModule.alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

#End Region

    Public Sub deletingoperatin(totalamount As Double)
    End Sub


    Private Sub New_Sale_Invoice_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        ' Keeps the grid's total amount, as returned by GetTotal, when the form first appears.
        OldValue = CDbl(GetTotal(colTotalAmt_))
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pinning keeps the item column in view while the grid scrolls sideways.
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            ' Pinning keeps the total amount column visible on the right edge.
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Both columns are shown together and placed as the fifth and sixth visible columns.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If

    End Sub


End Class
