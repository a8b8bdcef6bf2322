' Adds items to the GridView5 order grid when a TileView4 tile is pressed, and switches the tax
' columns when a customer is chosen in LookUpEdit1. A tile press either updates a row that has the
' same item and the next KOT number, or adds a new row filled from the tile's columns. For weighed
' items the quantity comes from serialtohere, and if that throws, from a weight dialog. The
' customer handler stores the chosen split in the Tag of the IGST, CGST and SGST columns, and new
' rows read colIGST.Tag to fill their tax cells. Text changes on two labels recompute the totals.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' A row matches only when it has the pressed item and its ColKot_No equals lblKotNo plus one.
    ''' For example, with lblKotNo "4", only a row on KOT 5 is reused, so the same item already on
    ''' KOT 4 gets a new row. A match is updated and the method exits; a new row is added only when
    ''' nothing matches.
    ''' </summary>
    Private Sub TileView4_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView4.ItemPress

        Dim startrow As Integer = 0

        Dim itemrate As Double
        Dim itemText As String
        Dim i As Integer
        ' DataRowCount counts data rows only, so the grid's new-item row is never scanned.
        For i = startrow To GridView5.DataRowCount - 1

            ' Because this uses And rather than AndAlso, both tests always run, so lblKotNo must
            ' hold a number or CDbl throws.
            If (GetRowValue(TileView4, TileViewColumn37) = GridView5.GetRowCellValue(i, colItem)) _
                And (GridView5.GetRowCellValue(i, ColKot_No) = CDbl(lblKotNo.Text) + 1) Then

                ' Tiles flagged with TileViewColumn71 are weighed: their quantity is replaced by
                ' the weight instead of being raised by one.
                If GetRowValue(TileView4, TileViewColumn71) Then

                    Dim itemqty As Double
                    Try

                        ' The reading is divided by 1000, so 1250 becomes 1.25. Any exception from
                        ' serialtohere falls through to the manual weight dialog.
                        itemqty = serialtohere()

                        itemqty = itemqty / 1000

                    Catch ex As Exception

                        Dim grams As Integer
                        Dim customWeight As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, customWeight)
                        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                        flyout.ShowDialog()
                        If customWeight.ComboBoxEdit1.Text > 0 Then grams = 1000 * customWeight.ComboBoxEdit1.Text
                        grams = grams + customWeight.ComboBoxEdit2.Text
                        ' An empty or non-numeric entry (the dialog closed) leaves the row as it
                        ' was.
                        If Not IsNumeric(customWeight.TextEdit1.Text) Then Exit Sub
                        itemqty = customWeight.TextEdit1.Text
                    End Try

                    ' colposweight shows the quantity followed by the measure, so 1.25 with "kg"
                    ' becomes "1.25 kg".
                    GridView5.SetRowCellValue(i, colQuantity, itemqty)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, itemqty.ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                Else
                    ' The quantity rises by one, and the measure is appended only when colmesure
                    ' is not "0". For example, 2 with "pcs" becomes 3 and "3 pcs".
                    Dim defaultqty = GridView5.GetRowCellValue(i, colQuantity)
                    GridView5.SetRowCellValue(i, colQuantity, defaultqty + 1)
                    GridView5.SetRowCellValue(i, colposweight, (defaultqty + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))

                End If


                ' An editor is opened on the third and then the first visible column, so the grid
                ' needs at least three visible columns. UpdateCurrentRow then commits the row
                ' before the lookup text is selected.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()


                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                GridLookUpEdit1.SelectAll()
                Exit Sub
            End If
        Next


        itemrate = GetRowValue(TileView4, TileViewColumn50)

        itemrate = GetRowValue(TileView4, TileViewColumn50)

        ' AddNewRow focuses the new row, so the SetFocusedRowCellValue calls and the
        ' FocusedRowHandle writes below all target it.
        GridView5.AddNewRow()

        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView4, TileViewColumn39))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView4, TileViewColumn37))
        ' The new row gets the same KOT number the search matched, so the next press of this tile
        ' updates this row instead of adding another.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)
        ' A measure of "0" is stored as an empty string. The "0" test further down then fails, so
        ' such rows show a bare "1" plus a space.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView4, TileViewColumn52).ToString = "0", "", GetRowValue(TileView4, TileViewColumn52)))
        Try
            ' IsDate guards the conversion. An expired item only produces a warning and is still
            ' added, and any exception here is ignored.
            If IsDate(GetRowValue(TileView4, TileViewColumn56)) AndAlso Now >= Convert.ToDateTime(GetRowValue(TileView4, TileViewColumn56)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView4, TileViewColumn40))

        Dim itemqty1 As Double
        If GetRowValue(TileView4, TileViewColumn71) Then

            Try
                itemqty1 = serialtohere()
                itemqty1 = itemqty1 / 1000

            Catch ex As Exception

                Dim grams As Integer
                Dim customWeight As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, customWeight)
                flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                flyout.ShowDialog()
                If customWeight.ComboBoxEdit1.Text > 0 Then grams = 1000 * customWeight.ComboBoxEdit1.Text
                grams = grams + customWeight.ComboBoxEdit2.Text
                ' The row is already added: an empty or non-numeric entry gives it weight 0.
                If IsNumeric(customWeight.TextEdit1.Text) Then itemqty1 = customWeight.TextEdit1.Text
            End Try

            ' Unlike the matching path, the row already exists here, so there is no early exit.
            ' The writes go to FocusedRowHandle, which is still the new row.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, itemqty1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, itemqty1.ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If


        ' Tiles flagged with TileViewColumn70 ask for the price. The tile rate is the default, and
        ' an entered number replaces it.
        If GetRowValue(TileView4, TileViewColumn70) Then
            Dim priceBox As New ItemQuantity


            ' The tile rate is filled in as the default, and the ItemQuantity dialog is relabelled
            ' "Price" for this use.
            priceBox.TextEdit1.Text = itemrate
            priceBox.LabelControl3.Text = "Price"
            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, priceBox)

            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            flyout.ShowDialog()

            If IsNumeric(priceBox.TextEdit1.Text) Then itemrate = priceBox.TextEdit1.Text
        End If
        SetRowValue(GridView5, colWithoutGSTRate, itemrate)
        SetRowValue(GridView5, colWithoutGSTRate_New, itemrate)
        Try
            ' When TileViewColumn60 is True, the rate is treated as tax-inclusive and the
            ' TileViewColumn42 percentage is taken out. For example, 118 at 18 gives 118 / 1.18 =
            ' 100 in GridColumn2 and stablerate. Any exception, such as a non-numeric tax, stores
            ' the rate unchanged.
            If GetRowValue(TileView4, TileViewColumn60) = True Then
                SetRowValue(GridView5, GridColumn2, itemrate / (1 + (GetRowValue(TileView4, TileViewColumn42) / 100)))
                SetRowValue(GridView5, stablerate, itemrate / (1 + (GetRowValue(TileView4, TileViewColumn42) / 100)))

            Else
                SetRowValue(GridView5, GridColumn2, itemrate)
                SetRowValue(GridView5, stablerate, itemrate)
            End If

        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, itemrate)
            SetRowValue(GridView5, stablerate, itemrate)
        End Try


        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView4, TileViewColumn53))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView4, TileViewColumn54))
        ' colIGST.Tag is set by LookUpEdit1_EditValueChanged. When it is True, the row gets only
        ' IGST from TileViewColumn42; otherwise IGST is 0, and CGST and SGST come from
        ' TileViewColumn44 and TileViewColumn43.
        If colIGST.Tag = True Then

            SetRowValue(GridView5, colIGST, GetRowValue(TileView4, TileViewColumn42))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView4, TileViewColumn44))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView4, TileViewColumn43))

        End If

        SetRowValue(GridView5, colCESS, GetRowValue(TileView4, TileViewColumn45))

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)

        GridView5.ShowEditor()

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()


        itemText = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        ' A new row clears the lookup text, whereas the matching path only selects it.
        Me.GridLookUpEdit1.Text = ""


    End Sub

    ''' <summary>
    ''' Either form is opened through Child, and then the Business table is refilled for
    ''' _CompanyCode so the customer list is read again.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If ChkQuickCust.Checked = True Then
            Child(New FrmQuickBusinessSave, False)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Else
            Child(New New_Business(Mode.NewRow, 0), False)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        End If
    End Sub

    ''' <summary>
    ''' Returns the named field of the data row behind the lookup's current key. Any failure, such
    ''' as a sender that isn't a LookUpEdit, no row for the key, or a missing field, returns "". A
    ''' customer with no matching row therefore compares as "" against Tag.
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lk As LookUpEdit = sender
            Dim row As DataRowView = lk.Properties.GetDataSourceRowByKeyValue(lk.EditValue)
            Return row(Field)


        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        ' Acts only while globalchangenames is True. The tax columns change only when the
        ' customer's state differs from the state last applied, which is kept in Tag.
        If globalchangenames = True Then
            If LookUpColumn(sender, "State") <> Tag Then
                ' A customer in the company's state uses CGST and SGST, and the existing rows are
                ' kept with the item's CGST and SGST in place of IGST (below).
                If LookUpColumn(sender, "State") = _CompanyState Then

                    colIGST.Tag = False
                    colIGSTAmt_.Tag = False


                    colSGST.Tag = True
                    colSGSTAmt_.Tag = True


                    colCGST.Tag = True
                    colCGSTAmt_.Tag = True
                Else
                    ' An out-of-state customer clears every row and calls rr() before switching to
                    ' IGST, so no existing row keeps a CGST/SGST split.
                    GridView5.SelectAll()
                    GridView5.DeleteSelectedRows()
                    rr()
                    colIGST.Tag = True
                    colIGSTAmt_.Tag = True


                    colSGST.Tag = False
                    colSGSTAmt_.Tag = False


                    colCGST.Tag = False
                    colCGSTAmt_.Tag = False
                End If

                Tag = LookUpColumn(sender, "State")
                If Tag = _CompanyState Then
                    ' Rows whose item id is not found in the Item table are skipped. Each
                    ' remaining row is focused before LeaveOrEditvalueEvent is called for it.
                    For r As Integer = 0 To GridView5.DataRowCount - 1
                        Dim itm = DrateNex_OfficeDataSet.Item.FindByid(GridView5.GetRowCellValue(r, colItem))
                        If itm Is Nothing Then Continue For
                        GridView5.SetRowCellValue(r, colIGST, 0)
                        GridView5.SetRowCellValue(r, colCGST, itm("CGST"))
                        GridView5.SetRowCellValue(r, colSGST, itm("SGST"))
                        GridView5.FocusedRowHandle = r
                        LeaveOrEditvalueEvent()
                    Next
                End If
            End If
            ' GST Tin and Role are copied to the current sale invoice on every change while
            ' globalchangenames is True, even when the state is unchanged.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))

        End If
    End Sub

    ''' <summary>
    ''' Either label's text change recomputes the overall values through gettingoverallvalues.
    ''' </summary>
    Private Sub LabelControl8_TextChanged(sender As Object, e As EventArgs) Handles LabelControl8.TextChanged
        gettingoverallvalues()
    End Sub

    Private Sub LabelControl12_TextChanged(sender As Object, e As EventArgs) Handles LabelControl12.TextChanged
        gettingoverallvalues()
    End Sub
End Class
