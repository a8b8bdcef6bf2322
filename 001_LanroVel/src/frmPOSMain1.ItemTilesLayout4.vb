' Handles a tile click in the item tile view by adding the chosen item to the GridView5 sale grid,
' or updating its row if the item is already there. The tile's columns supply the item, type,
' measure, price, tax rates and flags. When CheckEdit1 is ticked, the price comes instead from the
' newest Multi_PriceMasters record for the item, the LookUpEdit2 category and _CompanyCode.
' Weighed items take their quantity from serialtohere or, if that throws, from a popup dialog;
' other items count up by one. After the row is filled, the grid editor is cycled, the row is
' committed and focus returns to TextEdit2.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json

Partial Public Class frmPOSMain1
    Inherits XtraUserControl

    Private Sub TileView5_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView5.ItemClick
        Dim jk As Integer = 0


        ' Only the first grid row whose colItem equals the tile's item is updated, and the method
        ' exits there, so a new row is added only when no row matches.
        For j As Integer = jk To GridView5.DataRowCount() - 1
            If GetRowValue(TileView5, TileViewColumn73) = GridView5.GetRowCellValue(j, colItem) Then

                ' A missing price record stops the click even for an existing row, but a query
                ' that throws is swallowed and the row is still updated.
                If CheckEdit1.Checked Then
                    Try
                        Dim objdataclass As New DataClasses1DataContext

                        ' OrderByDescending on ID makes FirstOrDefault pick the most recently
                        ' added price for that item, category and company.
                        Dim objPriceMaster = objdataclass.Multi_PriceMasters.Where(Function(i) i.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

                        If objPriceMaster Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub
                        End If
                    Catch ex As Exception

                    End Try
                End If

                If GetRowValue(TileView5, TileViewColumn107) Then '' check weight
                    Dim textvalue As Double
                    Try
                        ' For weighed items the reading replaces the quantity rather than adding
                        ' to it; a reading of 1250 becomes 1.25 after the division.
                        textvalue = serialtohere()
                        textvalue = textvalue / 1000
                    Catch ex As Exception
                        ' Any exception from the reading falls back to the weight popup, seeded
                        ' with the tile's measure, and the quantity is then taken from its
                        ' TextEdit1.
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                        Dim flyout As New Docking2010.Customization.FlyoutDialog(FindForm, frm)
                        flyout.Properties.Style = Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                        flyout.ShowDialog()
                        Dim grams As Integer = 0
                        If frm.ComboBoxEdit1.Text > 0 Then grams = 1000 * frm.ComboBoxEdit1.Text
                        grams = grams + frm.ComboBoxEdit2.Text
                        textvalue = frm.TextEdit1.Text
                    End Try
                    GridView5.SetRowCellValue(j, colQuantity, textvalue)
                    ' colweightfrommachine is set to True on both the reading path and the popup
                    ' path.
                    GridView5.SetRowCellValue(j, colweightfrommachine, True)
                    ' colposweight holds the display text, for example 1.25 followed by a space
                    ' and the measure.
                    GridView5.SetRowCellValue(j, colposweight, String.Concat(textvalue.ToString, " ") + GridView5.GetRowCellValue(j, colmesure))
                Else
                    ' Non-weighed items count up by one, and the measure is appended to the
                    ' display text unless it is "0"; quantity 2 with measure kg becomes 3 and "3
                    ' kg".
                    Dim currentQuantity As Object = GridView5.GetRowCellValue(j, colQuantity)
                    GridView5.SetRowCellValue(j, colQuantity, currentQuantity + 1)
                    GridView5.SetRowCellValue(j, colposweight, (currentQuantity + 1).ToString + IIf(Not GridView5.GetRowCellValue(j, colmesure).ToString = "0", " " + GridView5.GetRowCellValue(j, colmesure), ""))
                End If
                ' Focus moves to visible column 2 and then to column 0, opening the editor each
                ' time, before UpdateCurrentRow commits the edited row.
                GridView5.FocusedRowHandle = j
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = j
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                ' Leaving here keeps the code below, which adds a new row, from running for a
                ' matched item.
                Exit Sub
            End If

        Next


        ' Starts with the tile price; if the price-master query throws, this value is kept.
        Dim totalprice As Double = GetRowValue(TileView5, TileViewColumn86) '' Price

        If CheckEdit1.Checked Then
            Try
                Dim objdataclass As New DataClasses1DataContext

                Dim objPriceMaster = objdataclass.Multi_PriceMasters.Where(Function(i) i.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

                If objPriceMaster IsNot Nothing Then
                    totalprice = objPriceMaster.Price

                Else
                    ' A missing price record stops the click before any row is added.
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        Else
            totalprice = GetRowValue(TileView5, TileViewColumn86)
        End If

        ' AddNewRow focuses the new row, so the focused-row calls below fill that row.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView5, TileViewColumn75))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView5, TileViewColumn73))
        ' A measure of "0" is stored as empty text.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView5, TileViewColumn88).ToString = "0", "", GetRowValue(TileView5, TileViewColumn88)))

        Try
            Dim expiryDate As Object = GetRowValue(TileView5, TileViewColumn92)
            ' Warns but still adds the item when the tile's date is now or past; a missing, null
            ' or unparsable date gives no warning.
            If expiryDate IsNot Nothing AndAlso Not IsDBNull(expiryDate) AndAlso Now >= Convert.ToDateTime(expiryDate) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try

        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView5, TileViewColumn76))


        If GetRowValue(TileView5, TileViewColumn107) Then '' check weight
            Dim textvalue As Double
            Try
                textvalue = serialtohere()
                textvalue = textvalue / 1000
            Catch ex As Exception
                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                Dim flyout As New Docking2010.Customization.FlyoutDialog(FindForm, frm)
                flyout.Properties.Style = Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                flyout.ShowDialog()
                Dim grams As Integer = 0
                If frm.ComboBoxEdit1.Text > 0 Then grams = 1000 * frm.ComboBoxEdit1.Text
                grams = grams + frm.ComboBoxEdit2.Text
                textvalue = frm.TextEdit1.Text
            End Try
            ' Same weight handling as for an existing row, applied here to the new row.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, textvalue)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, String.Concat(textvalue.ToString, " ") + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(Not GridView5.GetFocusedRowCellValue(colmesure).ToString = "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If


        ' When TileViewColumn106 is set, the price is edited in an ItemQuantity popup prefilled
        ' with totalprice, and the typed text replaces it.
        If GetRowValue(TileView5, TileViewColumn106) Then
            Dim frm As New ItemQuantity

            frm.TextEdit1.Text = totalprice
            frm.LabelControl3.Text = "Price"
            Dim flyout As New Docking2010.Customization.FlyoutDialog(FindForm, frm)
            flyout.Properties.Style = Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            flyout.ShowDialog()
            totalprice = frm.TextEdit1.Text
        End If

        ' Both colWithoutGSTRate columns keep the price as entered, before any tax is taken out.
        SetRowValue(GridView5, colWithoutGSTRate, totalprice)
        SetRowValue(GridView5, colWithoutGSTRate_New, totalprice)

        Try
            If (GetRowValue(TileView5, TileViewColumn95) = True) Then
                ' When TileViewColumn95 is True, the price includes tax at the TileViewColumn78
                ' rate, which is removed: 118 at 18 gives 118 / 1.18 = 100. Any error, such as a
                ' null rate, falls back to the full price.
                SetRowValue(GridView5, GridColumn2, totalprice / (1 + (GetRowValue(TileView5, TileViewColumn78) / 100)))
                SetRowValue(GridView5, stablerate, totalprice / (1 + (GetRowValue(TileView5, TileViewColumn78) / 100)))
            Else
                SetRowValue(GridView5, GridColumn2, totalprice)
                SetRowValue(GridView5, stablerate, totalprice)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, totalprice)
            SetRowValue(GridView5, stablerate, totalprice)
        End Try

        ' For weight-machine rows GridColumn2 is divided again by 1000, so 100 becomes 0.1, while
        ' stablerate keeps the undivided value.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)
        End If


        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView5, TileViewColumn89))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView5, TileViewColumn90))
        ' colIGST.Tag chooses between putting the TileViewColumn78 rate wholly into colIGST and
        ' splitting it into colCGST and colSGST from the tile's own columns; the unused tax
        ' columns are set to zero.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView5, TileViewColumn78))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView5, TileViewColumn80))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView5, TileViewColumn79))
        End If

        SetRowValue(GridView5, colCESS, GetRowValue(TileView5, TileViewColumn81))

        ' Same editor cycling as for an existing row, now on the newly added row.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        Dim myvalue As String = (GridView5.GetFocusedRowCellDisplayText(colItem))
        ' UpdateCurrentRow commits the new row; then focus goes back to TextEdit2 and the lookup
        ' text is cleared for the next item.
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        GridLookUpEdit1.Text = ""
    End Sub


End Class
