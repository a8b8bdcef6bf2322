' Backs the line-item grid of a sale invoice form: recomputing each row's discount, taxable value,
' GST/CESS amounts and total, filling a row from the item search lookup, and adding and deleting
' rows. The item lookup fills rates and tax percentages into the focused row, and
' LeaveOrEditvalueEvent turns those into amounts whenever the user leaves a row or changes column.
' Deleted rows that have an invoice code are queued in iDeletedDictionary, which
' deletinginventoryoperation later uses to post stock returns to the inventory ledger. The
' remaining handlers manage due-date arithmetic, address copying, column pinning and refreshing
' lookup tables after child forms add records.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraCharts.Printing
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports System.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Repository
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Recomputes the focused row in dependency order: total discount, then taxable value, then tax
    ''' amounts, then total, so each step reads values already written above it. Example: rate 100,
    ''' quantity 10, per-unit discount 5 gives total discount 50 and taxable value 950. If the
    ''' ribbon caption equals the company state, SGST and CGST apply and IGST is zeroed; otherwise
    ''' only IGST applies.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then

            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)

        End If
        ' CESS applies in both cases, e.g. 1% of 950 is 9.5, so with 9% SGST and 9% CGST (85.5
        ' each) the total becomes 950 + 180.5 = 1130.5.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        Dim totalTax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totalTax)
    End Sub
    ''' <summary>
    ''' Recalculates before the row loses focus, so a row is committed with amounts that match its
    ''' edited inputs.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow

        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Also recalculates on column change, so totals follow edits within the same row.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' Only the "new" tag adds a row; a button with any other tag takes the delete path.
        If e.Button.Properties.Tag = "new" Then

            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()


        Else

            Dim invoiceId As Integer

            ' Rows that are not yet saved have no invoice code and get ID 0.
            If Not GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
                invoiceId = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            Else
                invoiceId = 0
            End If
            Dim deletedRow As New DeletedList With {
                                                 .ItemID = GridView1.GetFocusedRowCellValue(colItem),
                                                 .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
                                                  .InvoicrID = invoiceId
                                              }
            With deletedRow
                ' An ID of 0 equals Nothing for an Integer, so unsaved rows are dropped without
                ' being queued; only rows with a saved invoice code are queued for later stock
                ' return.
                If .InvoicrID = Nothing Then
                Else
                    iDeletedDictionary.Add(deletedRow)
                End If
            End With

            GridView1.DeleteSelectedRows()

        End If
    End Sub
    ''' <summary>
    ''' Reads a column, by field name, from the row focused in the search lookup's popup view, which
    ''' is the item the user just picked.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = CType(s.Properties.View, GridView)
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' If validation fails, the editor closes and the row is left unfilled.
        If DxValidationProvider1.Validate Then

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
            Exit Sub
        End If
        Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)

        SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
        ' Shows only a warning for an expired item; a missing or unparsable expiry date is
        ' silently ignored.
        Try
            If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If

        Catch ex As Exception

        End Try

        SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
        ' Quantity is reset to 1 for each pick, and the tax-inclusive rate below relies on that
        ' value.
        SetRowValue(GridView1, colQuantity, 1)
        Dim discountText As String
        discountText = Convert.ToString(GetFromSearchLookup(sender, "Discount"))

        ' A blank discount is stored as 0 so the arithmetic in LeaveOrEditvalueEvent has a number
        ' to work with.
        If discountText = "" Then
            SetRowValue(GridView1, col1discount, 0.0)
        Else
            SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))


        End If
        Try
            ' For tax-inclusive prices, tax is removed using the IGST percentage, and the unit
            ' discount times quantity is added back, because LeaveOrEditvalueEvent subtracts total
            ' discount again. Example: price 118, discount 10, IGST 18: (118 - 10) / 1.18 = 91.53,
            ' so rate = 10 + 91.53 = 101.53 and the taxable value later becomes 91.53.
            If GetFromSearchLookup(sender, "Sell Include Tax") = True Then

                Dim rate As Double = 0.0
                Dim rateWithoutTax As Double = 0.0
                rateWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                rate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + rateWithoutTax), 2)

                SetRowValue(GridView1, col1rate, rate)

                Dim rateText As String = rate.ToString

                alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)

            Else

                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End If

        Catch ex As Exception
            SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
        End Try


        SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

        ' Which tax columns get filled depends on IGST column visibility: the visible IGST case
        ' fills only IGST, otherwise CGST and SGST are filled and IGST is zeroed.
        If colIGST.Visible Then
            SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
            SetRowValue(GridView1, colCGST, 0)
            SetRowValue(GridView1, colSGST, 0)
        Else
            SetRowValue(GridView1, colIGST, 0)
            If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                SetRowValue(GridView1, colCGST, 0.0)
            Else
                SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
            End If

            If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
            End If

        End If
        Dim cessRate As Double
        cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))

        If cessRate = "0.00" Then
            SetRowValue(GridView1, colCESS, 0)
        Else
            SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
        End If
        ' Moves focus to the third visible column and then back to the first, opening the editor
        ' each time, and then commits the row. The final AddNewRow leaves a fresh row ready for
        ' the next item pick.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
        GridView1.ShowEditor()

        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.ShowEditor()

        GridView1.UpdateCurrentRow()

        GridView1.AddNewRow()
    End Sub
    ''' <summary>
    ''' Walks backwards so that deleting a "No Item" row does not shift the indexes of rows still to
    ''' be checked.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer
        For i = GridView1.RowCount - 1 To 0 Step -1
            If (GridView1.GetRowCellDisplayText(i, colItem)) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Display formats are reapplied on every row count change. Dates show as a long date with
        ' weekday, and Double columns get two decimals plus a column sum in the footer.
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
    End Sub
    ''' <summary>
    ''' After the business form is shown, the Business table is refilled for the current company so
    ''' the lookup can list a newly added business.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)

        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

    End Sub
    ''' <summary>
    ''' Likewise refills the Item table for the current company after the add-item form.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)

        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub


    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position)
    End Sub
    ''' <summary>
    ''' Sets the due date to the start date plus the spin value in days (index 0), months (1) or
    ''' years (2). Example: index 1 with spin 3 gives a date three months after the start date. Any
    ''' other index leaves the due date unchanged.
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
    Private Sub SpinEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        Call change()
    End Sub
    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Call change()
    End Sub
    ''' <summary>
    ''' The ellipsis button opens the period flyout and recomputes the due date straight away with
    ''' the current settings.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick

        With e
            If .Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                FlyoutPanel2.ShowBeakForm(Cursor.Position)
                SpinEdit1.Focus()
                Call change()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Copies TextEdit4's text into TextEdit3, replacing what TextEdit3 held.
    ''' </summary>
    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        With e
            If .Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                TextEdit3.Text = TextEdit4.Text
                alert(Me, "Copyied", "Shipping Address copied to billing address.")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Queues every remaining grid row on top of rows already removed earlier, so a whole-invoice
    ''' delete returns all of its stock.
    ''' </summary>
    Sub deletinginventoryoperation()
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim deletedRow As New DeletedList With {
                                                    .ItemID = GridView1.GetRowCellValue(i, colItem),
                                                     .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)
                                                 }
            iDeletedDictionary.Add(deletedRow)
        Next

        Dim db As New NewsDBMLDataContext()

        ' For each queued item, the newest ledger entry (highest id) supplies the running balance,
        ' and a new entry adds the returned quantity to it. Example: last available 40, returned
        ' 5, gives a new entry with 45. Items with no ledger history are skipped.
        For Each deletedItem In iDeletedDictionary

            Dim itemid As Double = deletedItem.ItemID
            Dim quantity As Integer = deletedItem.ItemQuantity
            Dim lastEntry As tblinventoryledger = (From i In db.tblinventoryledgers Where i.Item = Val(itemid) Order By i.id Descending Select i).FirstOrDefault
            If Not lastEntry Is Nothing Then
                Dim LastAvailable As Integer?
                ' A null Available becomes 0 through Convert.ToInt32.
                LastAvailable = lastEntry.Available

                Dim entry As tblinventoryledger
                entry = New tblinventoryledger With {
                                            .Date = Now,
                                            .Doc_No = TextEdit1.Text,
                                            .Item = Val(itemid),
                                            .Available = Convert.ToInt32(LastAvailable) + quantity,
                                             .Type = "Sale Item Return",
                                                   .Note = "<color=red>" + quantity.ToString + " " + "Return (Delete Sale Invoice)",
                                                    .Counter_Name = GblCounterName,
                                                   .User_ID = _UserName
                                            }

                db.tblinventoryledgers.InsertOnSubmit(entry)
                ' Each entry is submitted on its own, so an item that appears twice reads the
                ' balance the earlier iteration just wrote.
                db.SubmitChanges()
            End If

        Next

    End Sub

    Sub deletingoperatin(totalamount As Double)

    End Sub

    ''' <summary>
    ''' Pins the item column to the left edge while checked, so it stays visible during horizontal
    ''' scrolling.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Pins the total column to the right edge while checked.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Shows the type and HSN/SAC columns at visible positions 4 and 5 while checked, and hides
    ''' both otherwise.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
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
