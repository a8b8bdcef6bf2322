' Drives line-item entry on the return invoice grid, its column layout toggles and the side panels
' and child forms the ribbon opens. The button panel adds or deletes grid rows; a deleted row that
' already carries an invoice code is kept in iDeletedDictionary. Picking an item in the search
' lookup validates the form, then copies type, HSN/SAC, discount, rate and tax fields from the
' lookup's focused row into the focused grid row. It then commits that row and opens a new one.
' Every change in row count purges "No Item" rows and reapplies date and number formats.
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' A button whose Tag is "new" appends a row and opens the editor on the first visible column;
    ''' any other button deletes the selected rows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else

            ' Only rows with a nonzero invoice code are recorded, so rows added and deleted before
            ' saving leave no trace; the values are read before DeleteSelectedRows removes the
            ' row.
            Dim deletedRow As DeletedList = New DeletedList With {.ItemID = ToIntOrZero(GridView1.GetFocusedRowCellValue(colItem)), .ItemQuantity = ToIntOrZero(GridView1.GetFocusedRowCellValue(colQuantity)), .InvoicrID = ToIntOrZero(GridView1.GetFocusedRowCellValue(colInvoiceCode))}
            If deletedRow.InvoicrID <> 0 Then
                iDeletedDictionary.Add(deletedRow)
            End If

            GridView1.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' Maps Nothing, DBNull and empty text to 0; anything else goes through CInt, which throws on
    ''' non-numeric text and rounds halves to even, e.g. 2.5 gives 2.
    ''' </summary>
    Private Function ToIntOrZero(ByVal v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) OrElse Convert.ToString(v) = "" Then
            Return 0
        End If
        Return CInt(v)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)
    End Sub
    ''' <summary>
    ''' Late-bound on s, so the sender must expose Properties.View; returns the named field of the
    ''' row focused in the lookup popup, as Object.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = s.Properties.View
        GetFromSearchLookup = view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' When validation fails, a nonempty pick is cleared and a message shown instead of filling
        ' the row.
        If DxValidationProvider1.Validate Then
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                ' A missing or unparsable expiry date throws here and is ignored, so no warning is
                ' shown.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception
            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Quantity is forced to 1 before the rate is derived, so the quantity term below
            ' always multiplies by 1.
            SetRowValue(GridView1, colQuantity, 1)

            ' An empty Discount field is stored as 0.0 so the rate arithmetic below always has a
            ' number.
            Dim discountText As String = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            If discountText = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' For tax-inclusive prices the net rate is the discounted price divided by (1 +
                ' IGST/100), plus discount times quantity, rounded to 2 places; e.g. price 118,
                ' discount 10, IGST 18 gives 108/1.18 = 91.525…, plus 10 = 101.53. IGST is used
                ' here even when CGST/SGST are shown.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim rate As Double = 0
                    Dim rateWithoutTax As Double = 0
                    rateWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)
                    rate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + rateWithoutTax), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    Dim rateText As String = rate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                ' Any failure above, such as a non-boolean flag or non-numeric price, falls back
                ' to the raw selling price.
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' A visible IGST column means only IGST is filled and CGST/SGST are zeroed; otherwise
            ' IGST is zeroed and CGST and SGST are filled.
            If colIGST.Visible = True Then
                Dim igstRate = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                ' igstRate is a Double, so "0.00" is converted to a number and this is a numeric zero
                ' test.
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


            ' CESS is copied whichever tax scheme applies.
            Dim cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
            If cessRate = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If


            ' Focus visits the third visible column and returns to the first, each time opening
            ' the editor, before the row is committed.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

            ' The row is committed before AddNewRow, so the filled values are kept when the new
            ' blank row takes focus.
            GridView1.UpdateCurrentRow()

            GridView1.AddNewRow()
        ElseIf CType(sender, BaseEdit).EditValue IsNot Nothing Then
            ' Clearing the pick raises this handler again, without a value: that call tells nothing.
            CType(sender, BaseEdit).EditValue = Nothing
            Msg("Business Name not available")
        End If
    End Sub

    ''' <summary>
    ''' Walks rows from last to first so deleting row i does not shift rows not yet visited.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        For i = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Reapplied on every row count change: DateTime columns get a long date format, Double
        ' columns get two-decimal display and a Sum footer.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If

        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens the new-business form, then refills the Business table for _CompanyCode so the
        ' lookup can list what was added.
        Child(New LanroVel.New_Business(Mode.NewRow, 1))
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern for items: the Item table is refilled for _CompanyCode after the add-item
        ' form is opened.
        Child(New LanroVel.Add_New_Item(Mode.NewRow, -1))
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    ''' <summary>
    ''' Only the Combo button opens the flyout; focus moves to SpinEdit1 and change() runs, as it
    ''' does when SpinEdit1 or ComboBoxEdit1 change.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)

            SpinEdit1.Focus()
            change()

        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick

        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            ' Overwrites TextEdit3 with TextEdit4's text; nothing is merged.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If

    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit1.Focus()
        DxValidationProvider1.Validate()
        ' OldValue holds the total from colTotalAmt_ as it stood when the form was first shown.
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    ''' <summary>
    ''' Pins the item column to the left while checked.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        ' Both columns get fixed positions 4 and 5 each time they are made visible again.
        If BarCheckItem3.Checked Then
            colType.Visible = True
            colhsn_sac.Visible = True

            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

    End Sub
End Class
