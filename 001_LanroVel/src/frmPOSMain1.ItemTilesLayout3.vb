' Pressing an item tile adds that item to the sale grid GridView5, or updates the line it already
' has there. The handler first scans the grid for a row with the same item; on a match it raises
' the quantity, or sets a weighed one, and returns. Otherwise it picks a rate from the tile or,
' when CheckEdit1 is checked, from the newest Multi_PriceMasters entry for the item, category and
' company. It then adds a row and fills the type, item, measure, quantity, rate and tax columns
' from the tile. Both paths end by opening the grid editor, committing the row and moving focus to
' TextEdit2.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Tile

Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView4_ItemPress(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView4.ItemPress
        Dim int As Integer = 0
        ' The scan starts at row 0 and returns on the first row whose item matches, so a second
        ' line for the same item is never updated.
        For i As Integer = int To GridView5.DataRowCount - 1
            If GetRowValue(TileView4, TileViewColumn37) = GridView5.GetRowCellValue(i, colItem) Then

                ' On an existing line the price-list lookup only checks that an entry exists. The
                ' rate it finds is not written to the line, but a missing entry or a query error
                ' stops the press with a message.
                If CheckEdit1.Checked = True Then
                    Dim rate As Multi_PriceMaster
                    Try
                        Dim dc1 As New DataClasses1DataContext
                        ' Ordering by ID descending and taking FirstOrDefault picks the most
                        ' recently added matching price row, or Nothing when none match.
                        rate = (From j In dc1.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                        If rate Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Return
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return
                    End Try

                End If
                Dim Qty As Double
                ' Tiles flagged in TileViewColumn71 are weighed: the reading from serialtohere is
                ' divided by 1000, so a reading of 1250 becomes a quantity of 1.25.
                If GetRowValue(TileView4, TileViewColumn71) Then
                    Try
                        Qty = serialtohere()
                        Qty = Qty / 1000
                    Catch ex As Exception
                        ' When the reading throws, a flyout asks for the weight by hand. Only
                        ' TextEdit1 sets Qty, and a non-numeric entry returns before the line is
                        ' changed.
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, frm)
                        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                        flyout.ShowDialog()
                        Dim grams As Integer
                        If CType(frm.ComboBoxEdit1.Text, Double) > 0 Then
                            grams = 1000 * CType(frm.ComboBoxEdit1.Text, Double)
                        Else
                            grams = 0
                        End If
                        grams = grams + CType(frm.ComboBoxEdit2.Text, Double)
                        If Not IsNumeric(frm.TextEdit1.Text) Then Return
                        Qty = CType(frm.TextEdit1.Text, Double)
                    End Try
                    ' A weighed quantity replaces the line's quantity instead of adding to it.
                    ' colposweight shows the quantity, a space, then the measure.
                    GridView5.SetRowCellValue(i, colQuantity, Qty)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, CType(Qty.ToString + " ", Object) + GridView5.GetRowCellValue(i, colmesure))
                Else
                    ' A counted item gains 1. The shown text drops the measure when it is "0", so
                    ' a quantity of 2 with measure "0" shows "2".
                    Dim o As Object = GridView5.GetRowCellValue(i, colQuantity)
                    GridView5.SetRowCellValue(i, colQuantity, CType(o, Object) + 1)
                    GridView5.SetRowCellValue(i, colposweight, CType(CType(o, Object) + 1, Object).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", CType(" ", Object) + GridView5.GetRowCellValue(i, colmesure), ""))
                End If
                ' The row is focused and the editor is opened on visible column 2 and then column
                ' 0 before UpdateCurrentRow commits the row.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()

                Return
            End If
        Next

        ' Rate1 starts as the tile's own rate. With CheckEdit1 checked, the newest price-list
        ' entry replaces it, and a missing entry stops the press before any row is added.
        Dim Rate1 As Double = GetRowValue(TileView4, TileViewColumn50)
        If CheckEdit1.Checked = True Then
            Dim rate As Multi_PriceMaster
            Try
                Dim dc1 As New DataClasses1DataContext
                rate = (From i In dc1.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
                If rate IsNot Nothing Then
                    Rate1 = rate.Price
                Else
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Return
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return
            End Try
        Else
            Rate1 = GetRowValue(TileView4, TileViewColumn50)
        End If
        ' AddNewRow focuses the new row, so the writes that follow through the focused row handle
        ' land on it.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView4, TileViewColumn39))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView4, TileViewColumn37))
        ' A measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView4, TileViewColumn52).ToString = "0", "", GetRowValue(TileView4, TileViewColumn52)))
        Try
            ' An expiry date at or before now only raises a warning. Any error while reading or
            ' converting the date is swallowed, and the item is still added.
            If GetRowValue(TileView4, TileViewColumn56) IsNot Nothing AndAlso Now >= Convert.ToDateTime(GetRowValue(TileView4, TileViewColumn56)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception
        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView4, TileViewColumn40))
        ' This is the same weighing path as above, except that a non-numeric manual entry does not
        ' return. Qty stays 0, and the new row is added with quantity 0.
        If GetRowValue(TileView4, TileViewColumn71) Then
            Dim Qty As Double
            Try
                Qty = serialtohere()
                Qty = Qty / 1000
            Catch ex As Exception
                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, frm)
                flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                flyout.ShowDialog()
                Dim grams As Integer
                If CType(frm.ComboBoxEdit1.Text, Double) > 0 Then
                    grams = 1000 * CType(frm.ComboBoxEdit1.Text, Double)
                Else
                    grams = 0
                End If
                grams = grams + CType(frm.ComboBoxEdit2.Text, Double)
                If IsNumeric(frm.TextEdit1.Text) Then Qty = CType(frm.TextEdit1.Text, Double)
            End Try
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Qty)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, CType(Qty.ToString + " ", Object) + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            ' A counted item starts at quantity 1, shown as "1" plus the measure unless the
            ' measure is "0".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, CType("1", Object) + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", CType(" ", Object) + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If
        ' Items flagged on the tile ask for the price, and a typed number replaces even a
        ' price-list price.
        If GetRowValue(TileView4, TileViewColumn70) Then
            Dim frm As New ItemQuantity
            frm.TextEdit1.Text = Rate1
            frm.LabelControl3.Text = "Price"
            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, frm)
            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            flyout.ShowDialog()
            If IsNumeric(frm.TextEdit1.Text) Then Rate1 = frm.TextEdit1.Text
        End If
        ' Both WithoutGST rate columns hold Rate1 as chosen or typed, before any tax is stripped.
        SetRowValue(GridView5, colWithoutGSTRate, Rate1)
        SetRowValue(GridView5, colWithoutGSTRate_New, Rate1)
        Try
            ' When TileViewColumn60 is true, the rate is taken as tax-inclusive and
            ' TileViewColumn42 is used as the percent: 118 with 18 gives 118 / 1.18 = 100. On any
            ' error both columns fall back to the rate unchanged.
            If GetRowValue(TileView4, TileViewColumn60) = True Then
                SetRowValue(GridView5, GridColumn2, CType(Rate1, Object) / (CType(1, Object) + (GetRowValue(TileView4, TileViewColumn42) / 100)))
                SetRowValue(GridView5, stablerate, CType(Rate1, Object) / (CType(1, Object) + (GetRowValue(TileView4, TileViewColumn42) / 100)))
            Else
                SetRowValue(GridView5, GridColumn2, Rate1)
                SetRowValue(GridView5, stablerate, Rate1)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, Rate1)
            SetRowValue(GridView5, stablerate, Rate1)
        End Try
        ' For weighed rows GridColumn2 is divided by 1000, so 100 becomes 0.1. stablerate keeps
        ' the undivided value.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)
        End If
        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView4, TileViewColumn53))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView4, TileViewColumn54))
        ' When colIGST.Tag is True, the tile's whole tax percent goes to IGST and CGST and SGST
        ' are zeroed. Otherwise IGST is 0 and CGST and SGST come from TileViewColumn44 and
        ' TileViewColumn43.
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
        ' Assigning FocusedRowHandle to itself keeps the new row focused while the editor is
        ' opened on column 2 and then column 0, the same order the existing-line path uses.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)
        GridView5.ShowEditor()

        Dim isbarcode = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        ' The new-item path clears GridLookUpEdit1, while the existing-line path only selects its
        ' text.
        GridLookUpEdit1.Text = ""
    End Sub
End Class
