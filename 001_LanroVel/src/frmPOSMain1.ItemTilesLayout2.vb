' Handles a press on a tile in TileView3 by either updating the GridView5 row whose colItem
' already matches the tile's TileViewColumn2 value, or appending a new row built from the tile's
' columns. When CheckEdit1 is ticked, a Multi_PriceMasters record must exist for the item, the
' category in LookUpEdit2 and _CompanyCode, and for a new row its Price replaces the tile price.
' Tiles flagged in TileViewColumn35 take their quantity from serialtohere(), and fall back to a
' FlyoutDialog weight prompt when that call or its conversion throws. New rows then get rates and
' a tax split chosen by colIGST.Tag, and both paths end with the same focus sequence.
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView3_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView3.ItemPress
        ' Only data rows are scanned, and the first row whose item matches is changed before the
        ' handler exits, so the new-row code below runs only when no row matches.
        For i = 0 To Me.GridView5.DataRowCount - 1

            If GetRowValue(Me.TileView3, TileViewColumn2) = Me.GridView5.GetRowCellValue(i, colItem) Then


                ' With category pricing on, an item that has no price record for this category
                ' stops the press without touching the row. The fetched price is not applied to an
                ' existing row, and query errors are swallowed so the update still goes ahead.
                If CheckEdit1.Checked = True Then
                    Try
                        Dim objload As New DataClasses1DataContext
                        ' Ordering by ID descending and taking FirstOrDefault picks the matching
                        ' record with the highest ID.
                        Dim ownerData1 = (From j In objload.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(Me.TileView3, TileViewColumn2)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode).OrderByDescending(Function(j) j.ID).Select(Function(j As Multi_PriceMaster) j).FirstOrDefault()
                        If ownerData1 Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub

                        Else

                        End If
                    Catch ex As Exception
                    End Try
                End If

                ' For a weighed item the quantity is replaced by the new weight, not added to the
                ' old one.
                If CType(GetRowValue(Me.TileView3, TileViewColumn35), Boolean) = True Then

                    Dim weightfm As Double
                    Try
                        ' The reading is divided by 1000, so a reading of 1250 becomes a quantity
                        ' of 1.25.
                        weightfm = CType(serialtohere(), Double)
                        weightfm = weightfm / 1000

                    Catch ex As Exception
                        ' Any failure to read or convert the reading falls back to a modal prompt,
                        ' which is given the tile's TileViewColumn16 value.
                        Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(Me.TileView3, TileViewColumn16))
                        Dim flyout As New FlyoutDialog(FindForm(), frmCustomWeight)
                        flyout.Properties.Style = FlyoutStyle.Popup
                        flyout.ShowDialog()
                        Dim grams As Integer

                        If CType(frmCustomWeight.ComboBoxEdit1.Text, Double) > 0 Then
                            grams = CType(CType((frmCustomWeight.ComboBoxEdit1.Text), Double) * 1000, Integer)
                        Else
                            grams = 0
                        End If

                        grams = CType(grams + CType((frmCustomWeight.ComboBoxEdit2.Text), Double), Integer)
                        ' Only TextEdit1 becomes the weight. Non-numeric text ends the handler with
                        ' no change to the row.
                        If Not IsNumeric(frmCustomWeight.TextEdit1.Text) Then Exit Sub
                        weightfm = CType(frmCustomWeight.TextEdit1.Text, Double)
                    End Try

                    ' colweightfrommachine is set True even when the weight came from the prompt
                    ' rather than from serialtohere().
                    GridView5.SetRowCellValue(i, colQuantity, weightfm)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, weightfm.ToString() + " " + Me.GridView5.GetRowCellValue(i, colmesure))
                Else

                    Dim qty As Object = Me.GridView5.GetRowCellValue(i, colQuantity)
                    ' qty is an Object added to late-bound. For example, 2 with measure "kg" gives
                    ' a quantity of 3 and the text "3 kg", while measure "0" gives just "3".
                    Me.GridView5.SetRowCellValue(i, colQuantity, qty + 1)
                    GridView5.SetRowCellValue(i, colposweight, (qty + 1).ToString + IIf(Me.GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + Me.GridView5.GetRowCellValue(i, colmesure), ""))


                End If

                ' Focus moves to the third visible column and then to the first, opening the
                ' editor each time. UpdateCurrentRow then ends the row's edit before focus returns
                ' to TextEdit2.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()

                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                Exit Sub
            End If
        Next

        ' Price starts as the tile's TileViewColumn14 value and keeps that value if the
        ' price-master query throws.
        Dim Price As Double = GetRowValue(Me.TileView3, TileViewColumn14)
        If CheckEdit1.Checked = True Then
            Try
                Dim objload As New DataClasses1DataContext
                ' This is the same lookup as for existing rows. A missing record stops the press
                ' before any row is added.
                Dim ownerData1 = (From ii In objload.Multi_PriceMasters Where ii.Item = Convert.ToInt32(GetRowValue(Me.TileView3, TileViewColumn2)) And ii.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And ii.Company_Code = _CompanyCode).OrderByDescending(Function(ii) ii.ID).Select(Function(ii As Multi_PriceMaster) ii).FirstOrDefault()
                If ownerData1 Is Nothing Then
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub
                Else
                    Price = ownerData1.Price

                End If
            Catch ex As Exception
            End Try
        Else
            Price = GetRowValue(Me.TileView3, TileViewColumn14)
        End If

        ' AddNewRow leaves the new row focused, so the SetFocusedRowCellValue and FocusedRowHandle
        ' calls below write into it.
        Me.GridView5.AddNewRow()


        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView3, TileViewColumn3))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView3, TileViewColumn1))
        ' A measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView3, TileViewColumn16).ToString = "0", "", GetRowValue(TileView3, TileViewColumn16)))
        Try
            ' This only warns. A missing or unparsable date is skipped by the empty Catch, and the
            ' row is still added.
            If GetRowValue(TileView3, TileViewColumn20) IsNot Nothing AndAlso Now >= Convert.ToDateTime(GetRowValue(TileView3, TileViewColumn20)) Then
                GlobalModule.Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView3, TileViewColumn4))
        If CType(GetRowValue(Me.TileView3, TileViewColumn35), Boolean) = True Then
            Dim weightfm As Double
            Try
                ' This is the same reading and scaling as for an existing row.
                weightfm = CType(serialtohere(), Double)
                weightfm = weightfm / 1000

            Catch ex As Exception
                Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                Dim flyout As New FlyoutDialog(FindForm(), frmCustomWeight)
                flyout.Properties.Style = FlyoutStyle.Popup
                flyout.ShowDialog()
                Dim grams As Integer

                If CType(frmCustomWeight.ComboBoxEdit1.Text, Double) > 0 Then
                    grams = CType(CType((frmCustomWeight.ComboBoxEdit1.Text), Double) * 1000, Integer)
                Else
                    grams = 0
                End If
                grams = CType(grams + CType((frmCustomWeight.ComboBoxEdit2.Text), Double), Integer)
                ' Here a non-numeric prompt entry leaves weightfm at its default of 0, so the row
                ' is still added, with quantity 0.
                If IsNumeric(frmCustomWeight.TextEdit1.Text) Then weightfm = CType(frmCustomWeight.TextEdit1.Text, Double)
            End Try
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weightfm)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weightfm.ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            ' An unweighed new row starts at quantity 1, shown as "1 kg" or, when the measure is
            ' "0", just "1".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If

        ' These items ask for a price, prefilled with the current one. Non-numeric input keeps
        ' the current price.
        If CType(GetRowValue(Me.TileView3, TileViewColumn34), Boolean) = True Then
            Dim frm As New ItemQuantity
            frm.TextEdit1.Text = (Price)
            frm.LabelControl3.Text = "Price"
            Dim flyout As New FlyoutDialog(FindForm, frm)
            flyout.Properties.Style = FlyoutStyle.Popup
            flyout.ShowDialog()
            Dim typedPrice As Double
            If Double.TryParse(frm.TextEdit1.Text, typedPrice) Then Price = typedPrice
        End If

        ' Both columns keep the price as fetched or typed, before any tax is taken out.
        SetRowValue(GridView5, colWithoutGSTRate, Price)
        SetRowValue(GridView5, colWithoutGSTRate_New, Price)
        Try
            ' TileViewColumn23 True means Price includes tax at the TileViewColumn6 rate, which is
            ' divided out: 118 at rate 18 gives 118 / 1.18 = 100. Any failure keeps Price
            ' unchanged.
            If GetRowValue(TileView3, TileViewColumn23) = True Then
                SetRowValue(GridView5, GridColumn2, Price / (1 + GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn6) / 100))
                SetRowValue(GridView5, stablerate, Price / (1 + GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn6) / 100))
            Else
                SetRowValue(GridView5, GridColumn2, Price)
                SetRowValue(GridView5, stablerate, Price)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, Price)
            SetRowValue(GridView5, stablerate, Price)
        End Try


        ' Only rows whose flag was set in the weighed branch get GridColumn2 divided by 1000, so
        ' 100 becomes 0.1. stablerate keeps the undivided value.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)
        End If
        SetRowValue(GridView5, GridColumn3, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn17))
        SetRowValue(GridView5, colDescription, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn18))
        ' When colIGST.Tag is True, IGST gets the full TileViewColumn6 rate and CGST and SGST are
        ' zero. Otherwise IGST is zero, and CGST and SGST take TileViewColumn8 and
        ' TileViewColumn7.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn6))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn8))
            SetRowValue(GridView5, colSGST, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn7))
        End If
        SetRowValue(GridView5, colCESS, GlobalModule.GetRowValue(Me.TileView3, Me.TileViewColumn9))
        ' This repeats the focus sequence of the existing-row path, except that GridLookUpEdit1 is
        ' cleared rather than selected.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        Dim ItemName As String = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        GridLookUpEdit1.Text = ""
    End Sub
End Class
