Partial Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaptain_Main))
        Dim TileViewItemElement13 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement14 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement15 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement16 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.TileView4.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView4.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn37, Me.TileViewColumn38, Me.TileViewColumn39, Me.TileViewColumn40, Me.TileViewColumn41, Me.TileViewColumn42, Me.TileViewColumn43, Me.TileViewColumn44, Me.TileViewColumn45, Me.TileViewColumn46, Me.TileViewColumn47, Me.TileViewColumn48, Me.TileViewColumn49, Me.TileViewColumn50, Me.TileViewColumn51, Me.TileViewColumn52, Me.TileViewColumn53, Me.TileViewColumn54, Me.TileViewColumn55, Me.TileViewColumn56, Me.TileViewColumn57, Me.TileViewColumn58, Me.TileViewColumn59, Me.TileViewColumn60, Me.TileViewColumn61, Me.TileViewColumn62, Me.TileViewColumn63, Me.TileViewColumn64, Me.TileViewColumn65, Me.TileViewColumn66, Me.TileViewColumn67, Me.TileViewColumn68, Me.TileViewColumn69, Me.TileViewColumn70, Me.TileViewColumn71, Me.TileViewColumn72})
        Me.TileView4.ColumnSet.GroupColumn = Me.TileViewColumn66
        Me.TileView4.GridControl = Me.GridControl7
        Me.TileView4.Name = "TileView4"
        Me.TileView4.OptionsTiles.AllowItemHover = True
        Me.TileView4.OptionsTiles.ColumnCount = 4
        Me.TileView4.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView4.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView4.OptionsTiles.ItemSize = New System.Drawing.Size(130, 140)
        Me.TileView4.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView4.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, 0, 10)
        Me.TileView4.OptionsTiles.RowCount = 0
        Me.TileView4.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView4.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn66, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement13.Appearance.Normal.Options.UseFont = True
        TileViewItemElement13.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement13.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement13.Column = Me.TileViewColumn38
        TileViewItemElement13.Text = "TileViewColumn38"
        TileViewItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement14.Column = Me.TileViewColumn68
        TileViewItemElement14.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.ImageLocation = New System.Drawing.Point(0, 20)
        TileViewItemElement14.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.StretchVertical
        TileViewItemElement14.ImageSize = New System.Drawing.Size(210, 90)
        TileViewItemElement14.MaxWidth = 50
        TileViewItemElement14.Text = "TileViewColumn68"
        TileViewItemElement14.Width = 50
        Me.TileView4.TileTemplate.Add(TileViewItemElement13)
        Me.TileView4.TileTemplate.Add(TileViewItemElement14)
        Me.TileViewColumn37.FieldName = "id"
        Me.TileViewColumn37.Name = "TileViewColumn37"
        Me.TileViewColumn37.Visible = True
        Me.TileViewColumn37.VisibleIndex = 0
        Me.TileViewColumn39.FieldName = "Type"
        Me.TileViewColumn39.Name = "TileViewColumn39"
        Me.TileViewColumn39.Visible = True
        Me.TileViewColumn39.VisibleIndex = 3
        Me.TileViewColumn40.FieldName = "HSN/SAC"
        Me.TileViewColumn40.Name = "TileViewColumn40"
        Me.TileViewColumn40.Visible = True
        Me.TileViewColumn40.VisibleIndex = 4
        Me.TileViewColumn41.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn41.Name = "TileViewColumn41"
        Me.TileViewColumn41.Visible = True
        Me.TileViewColumn41.VisibleIndex = 5
        Me.TileViewColumn42.FieldName = "IGST"
        Me.TileViewColumn42.Name = "TileViewColumn42"
        Me.TileViewColumn42.Visible = True
        Me.TileViewColumn42.VisibleIndex = 6
        Me.TileViewColumn43.FieldName = "SGST"
        Me.TileViewColumn43.Name = "TileViewColumn43"
        Me.TileViewColumn43.Visible = True
        Me.TileViewColumn43.VisibleIndex = 7
        Me.TileViewColumn44.FieldName = "CGST"
        Me.TileViewColumn44.Name = "TileViewColumn44"
        Me.TileViewColumn44.Visible = True
        Me.TileViewColumn44.VisibleIndex = 8
        Me.TileViewColumn45.FieldName = "CESS"
        Me.TileViewColumn45.Name = "TileViewColumn45"
        Me.TileViewColumn45.Visible = True
        Me.TileViewColumn45.VisibleIndex = 9
        Me.TileViewColumn46.FieldName = "SKU/Barcode"
        Me.TileViewColumn46.Name = "TileViewColumn46"
        Me.TileViewColumn46.Visible = True
        Me.TileViewColumn46.VisibleIndex = 10
        Me.TileViewColumn47.FieldName = "Cost"
        Me.TileViewColumn47.Name = "TileViewColumn47"
        Me.TileViewColumn47.Visible = True
        Me.TileViewColumn47.VisibleIndex = 11
        Me.TileViewColumn48.FieldName = "Low Stock Alert"
        Me.TileViewColumn48.Name = "TileViewColumn48"
        Me.TileViewColumn48.Visible = True
        Me.TileViewColumn48.VisibleIndex = 12
        Me.TileViewColumn49.FieldName = "Get Order On Alert"
        Me.TileViewColumn49.Name = "TileViewColumn49"
        Me.TileViewColumn49.Visible = True
        Me.TileViewColumn49.VisibleIndex = 13
        Me.TileViewColumn50.FieldName = "Selling Price"
        Me.TileViewColumn50.Name = "TileViewColumn50"
        Me.TileViewColumn50.Visible = True
        Me.TileViewColumn50.VisibleIndex = 14
        Me.TileViewColumn51.FieldName = "Purchase Price"
        Me.TileViewColumn51.Name = "TileViewColumn51"
        Me.TileViewColumn51.Visible = True
        Me.TileViewColumn51.VisibleIndex = 15
        Me.TileViewColumn52.FieldName = "Measure"
        Me.TileViewColumn52.Name = "TileViewColumn52"
        Me.TileViewColumn52.Visible = True
        Me.TileViewColumn52.VisibleIndex = 16
        Me.TileViewColumn53.FieldName = "Discount"
        Me.TileViewColumn53.Name = "TileViewColumn53"
        Me.TileViewColumn53.Visible = True
        Me.TileViewColumn53.VisibleIndex = 17
        Me.TileViewColumn54.FieldName = "Description"
        Me.TileViewColumn54.Name = "TileViewColumn54"
        Me.TileViewColumn54.Visible = True
        Me.TileViewColumn54.VisibleIndex = 18
        Me.TileViewColumn55.FieldName = "Company Code"
        Me.TileViewColumn55.Name = "TileViewColumn55"
        Me.TileViewColumn55.Visible = True
        Me.TileViewColumn55.VisibleIndex = 19
        Me.TileViewColumn56.FieldName = "ExpireDate"
        Me.TileViewColumn56.Name = "TileViewColumn56"
        Me.TileViewColumn56.Visible = True
        Me.TileViewColumn56.VisibleIndex = 20
        Me.TileViewColumn57.FieldName = "Group"
        Me.TileViewColumn57.Name = "TileViewColumn57"
        Me.TileViewColumn57.Visible = True
        Me.TileViewColumn57.VisibleIndex = 21
        Me.TileViewColumn58.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn58.Name = "TileViewColumn58"
        Me.TileViewColumn58.Visible = True
        Me.TileViewColumn58.VisibleIndex = 22
        Me.TileViewColumn59.FieldName = "Sell Include Tax"
        Me.TileViewColumn59.Name = "TileViewColumn59"
        Me.TileViewColumn59.Visible = True
        Me.TileViewColumn59.VisibleIndex = 23
        Me.TileViewColumn60.FieldName = "Purchase Include Tax"
        Me.TileViewColumn60.Name = "TileViewColumn60"
        Me.TileViewColumn60.Visible = True
        Me.TileViewColumn60.VisibleIndex = 24
        Me.TileViewColumn61.FieldName = "Status"
        Me.TileViewColumn61.Name = "TileViewColumn61"
        Me.TileViewColumn61.Visible = True
        Me.TileViewColumn61.VisibleIndex = 25
        Me.TileViewColumn62.FieldName = "Product Type"
        Me.TileViewColumn62.Name = "TileViewColumn62"
        Me.TileViewColumn62.Visible = True
        Me.TileViewColumn62.VisibleIndex = 26
        Me.TileViewColumn63.FieldName = "Brand"
        Me.TileViewColumn63.Name = "TileViewColumn63"
        Me.TileViewColumn63.Visible = True
        Me.TileViewColumn63.VisibleIndex = 27
        Me.TileViewColumn64.FieldName = "Tag"
        Me.TileViewColumn64.Name = "TileViewColumn64"
        Me.TileViewColumn64.Visible = True
        Me.TileViewColumn64.VisibleIndex = 28
        Me.TileViewColumn65.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn65.FieldName = "Variant Type"
        Me.TileViewColumn65.Name = "TileViewColumn65"
        Me.TileViewColumn65.Visible = True
        Me.TileViewColumn65.VisibleIndex = 29
        Me.TileViewColumn66.FieldName = "Variant Name"
        Me.TileViewColumn66.Name = "TileViewColumn66"
        Me.TileViewColumn66.Visible = True
        Me.TileViewColumn66.VisibleIndex = 30
        Me.TileViewColumn67.FieldName = "Find Key"
        Me.TileViewColumn67.Name = "TileViewColumn67"
        Me.TileViewColumn67.Visible = True
        Me.TileViewColumn67.VisibleIndex = 31
        Me.TileViewColumn69.FieldName = "Hilight Tag"
        Me.TileViewColumn69.Name = "TileViewColumn69"
        Me.TileViewColumn69.Visible = True
        Me.TileViewColumn69.VisibleIndex = 32
        Me.TileViewColumn70.FieldName = "RateEditable"
        Me.TileViewColumn70.Name = "TileViewColumn70"
        Me.TileViewColumn70.Visible = True
        Me.TileViewColumn70.VisibleIndex = 33
        Me.TileViewColumn71.FieldName = "AskWeight"
        Me.TileViewColumn71.Name = "TileViewColumn71"
        Me.TileViewColumn71.Visible = True
        Me.TileViewColumn71.VisibleIndex = 34
        Me.TileViewColumn72.FieldName = "Weight"
        Me.TileViewColumn72.Name = "TileViewColumn72"
        Me.TileViewColumn72.Visible = True
        Me.TileViewColumn72.VisibleIndex = 35
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Item"
        Me.GridControl1.DataSource = Me.SqlDataSource2
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(153, 2)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl1.Size = New System.Drawing.Size(583, 485)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'TileView1
        '
        Me.TileView1.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView1.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView1.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemNormal.BackColor = System.Drawing.Color.Linen
        Me.TileView1.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid1, Me.colItemName, Me.colType1, Me.GridColumn4, Me.GridColumn5, Me.colIGST1, Me.colSGST1, Me.colCGST1, Me.colCESS1, Me.GridColumn6, Me.colCost, Me.colLowStockAlert, Me.colGetOrderOnAlert, Me.colSellingPrice, Me.colPurchasePrice, Me.colMeasure, Me.colDiscount, Me.colDescription1, Me.colCompanyCode1, Me.colExpireDate, Me.colGroup, Me.colSendSMSOnLowStock, Me.colSellIncludeTax, Me.colPurchaseIncludeTax, Me.colStatus, Me.colProductType, Me.colBrand, Me.colTag, Me.colVariantType, Me.colVariantName, Me.colFindKey, Me.colImage, Me.colHilightTag, Me.colRateEditable, Me.colAskWeight, Me.colWeight, Me.ColCreditDebit2})
        Me.TileView1.ColumnSet.GroupColumn = Me.colVariantName
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsTiles.AllowItemHover = True
        Me.TileView1.OptionsTiles.ColumnCount = 3
        Me.TileView1.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(180, 70)
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVariantName, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement15.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement15.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement15.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement15.Appearance.Normal.Options.UseFont = True
        TileViewItemElement15.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement15.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement15.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement15.Appearance.Selected.Options.UseFont = True
        TileViewItemElement15.Column = Me.colItemName
        TileViewItemElement15.MaxWidth = 50
        TileViewItemElement15.Text = "colItemName"
        TileViewItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement15.Width = 100
        Me.TileView1.TileTemplate.Add(TileViewItemElement15)
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.Visible = True
        Me.colid1.VisibleIndex = 0
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        Me.colType1.Visible = True
        Me.colType1.VisibleIndex = 3
        Me.GridColumn4.FieldName = "HSN/SAC"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn5.FieldName = "HSN/SAC Detail"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.colIGST1.FieldName = "IGST"
        Me.colIGST1.Name = "colIGST1"
        Me.colIGST1.Visible = True
        Me.colIGST1.VisibleIndex = 6
        Me.colSGST1.FieldName = "SGST"
        Me.colSGST1.Name = "colSGST1"
        Me.colSGST1.Visible = True
        Me.colSGST1.VisibleIndex = 7
        Me.colCGST1.FieldName = "CGST"
        Me.colCGST1.Name = "colCGST1"
        Me.colCGST1.Visible = True
        Me.colCGST1.VisibleIndex = 8
        Me.colCESS1.FieldName = "CESS"
        Me.colCESS1.Name = "colCESS1"
        Me.colCESS1.Visible = True
        Me.colCESS1.VisibleIndex = 9
        Me.GridColumn6.FieldName = "SKU/Barcode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 10
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 11
        Me.colLowStockAlert.FieldName = "Low Stock Alert"
        Me.colLowStockAlert.Name = "colLowStockAlert"
        Me.colLowStockAlert.Visible = True
        Me.colLowStockAlert.VisibleIndex = 12
        Me.colGetOrderOnAlert.FieldName = "Get Order On Alert"
        Me.colGetOrderOnAlert.Name = "colGetOrderOnAlert"
        Me.colGetOrderOnAlert.Visible = True
        Me.colGetOrderOnAlert.VisibleIndex = 13
        Me.colPurchasePrice.FieldName = "Purchase Price"
        Me.colPurchasePrice.Name = "colPurchasePrice"
        Me.colPurchasePrice.Visible = True
        Me.colPurchasePrice.VisibleIndex = 15
        Me.colMeasure.FieldName = "Measure"
        Me.colMeasure.Name = "colMeasure"
        Me.colMeasure.Visible = True
        Me.colMeasure.VisibleIndex = 16
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 17
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 18
        Me.colCompanyCode1.FieldName = "Company Code"
        Me.colCompanyCode1.Name = "colCompanyCode1"
        Me.colCompanyCode1.Visible = True
        Me.colCompanyCode1.VisibleIndex = 19
        Me.colExpireDate.FieldName = "ExpireDate"
        Me.colExpireDate.Name = "colExpireDate"
        Me.colExpireDate.Visible = True
        Me.colExpireDate.VisibleIndex = 20
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 21
        Me.colSendSMSOnLowStock.FieldName = "Send SMS On Low Stock"
        Me.colSendSMSOnLowStock.Name = "colSendSMSOnLowStock"
        Me.colSendSMSOnLowStock.Visible = True
        Me.colSendSMSOnLowStock.VisibleIndex = 22
        Me.colSellIncludeTax.FieldName = "Sell Include Tax"
        Me.colSellIncludeTax.Name = "colSellIncludeTax"
        Me.colSellIncludeTax.Visible = True
        Me.colSellIncludeTax.VisibleIndex = 23
        Me.colPurchaseIncludeTax.FieldName = "Purchase Include Tax"
        Me.colPurchaseIncludeTax.Name = "colPurchaseIncludeTax"
        Me.colPurchaseIncludeTax.Visible = True
        Me.colPurchaseIncludeTax.VisibleIndex = 24
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 25
        Me.colProductType.FieldName = "Product Type"
        Me.colProductType.Name = "colProductType"
        Me.colProductType.Visible = True
        Me.colProductType.VisibleIndex = 26
        Me.colBrand.FieldName = "Brand"
        Me.colBrand.Name = "colBrand"
        Me.colBrand.Visible = True
        Me.colBrand.VisibleIndex = 27
        Me.colTag.FieldName = "Tag"
        Me.colTag.Name = "colTag"
        Me.colTag.Visible = True
        Me.colTag.VisibleIndex = 28
        Me.colVariantType.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colVariantType.FieldName = "Variant Type"
        Me.colVariantType.Name = "colVariantType"
        Me.colVariantType.Visible = True
        Me.colVariantType.VisibleIndex = 29
        Me.colVariantName.FieldName = "Variant Name"
        Me.colVariantName.Name = "colVariantName"
        Me.colVariantName.Visible = True
        Me.colVariantName.VisibleIndex = 30
        Me.colFindKey.FieldName = "Find Key"
        Me.colFindKey.Name = "colFindKey"
        Me.colFindKey.Visible = True
        Me.colFindKey.VisibleIndex = 31
        Me.colHilightTag.FieldName = "Hilight Tag"
        Me.colHilightTag.Name = "colHilightTag"
        Me.colHilightTag.Visible = True
        Me.colHilightTag.VisibleIndex = 32
        Me.colRateEditable.FieldName = "RateEditable"
        Me.colRateEditable.Name = "colRateEditable"
        Me.colRateEditable.Visible = True
        Me.colRateEditable.VisibleIndex = 33
        Me.colAskWeight.FieldName = "AskWeight"
        Me.colAskWeight.Name = "colAskWeight"
        Me.colAskWeight.Visible = True
        Me.colAskWeight.VisibleIndex = 34
        Me.colWeight.FieldName = "Weight"
        Me.colWeight.Name = "colWeight"
        Me.colWeight.Visible = True
        Me.colWeight.VisibleIndex = 35
        '
        'GridControl5
        '
        Me.GridControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl5.DataSource = Me.ItemGroupBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl5.Location = New System.Drawing.Point(2, 2)
        Me.GridControl5.MainView = Me.TileView2
        Me.GridControl5.MenuManager = Me.BarManager3
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(151, 485)
        Me.GridControl5.TabIndex = 1
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView2})
        '
        'ItemGroupBindingSource
        '
        Me.ItemGroupBindingSource.DataMember = "Item Group"
        Me.ItemGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TileView2
        '
        Me.TileView2.Appearance.ItemNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileView2.Appearance.ItemNormal.ForeColor = System.Drawing.Color.Green
        Me.TileView2.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView2.Appearance.ItemNormal.Options.UseFont = True
        Me.TileView2.Appearance.ItemNormal.Options.UseForeColor = True
        Me.TileView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid4, Me.colGroupName, Me.colCompanyCode2})
        Me.TileView2.GridControl = Me.GridControl5
        Me.TileView2.Name = "TileView2"
        Me.TileView2.OptionsTiles.AllowItemHover = True
        Me.TileView2.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView2.OptionsTiles.ItemSize = New System.Drawing.Size(120, 50)
        Me.TileView2.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView2.OptionsTiles.Padding = New System.Windows.Forms.Padding(20, 0, 20, 10)
        Me.TileView2.OptionsTiles.RowCount = 4
        Me.TileView2.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileView2.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        TileViewItemElement16.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement16.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement16.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement16.Appearance.Normal.Options.UseFont = True
        TileViewItemElement16.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement16.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement16.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement16.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement16.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement16.Appearance.Selected.Options.UseFont = True
        TileViewItemElement16.Column = Me.colGroupName
        TileViewItemElement16.Text = "colGroupName"
        TileViewItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileView2.TileTemplate.Add(TileViewItemElement16)
        Me.colid4.FieldName = "id"
        Me.colid4.Name = "colid4"
        Me.colCompanyCode2.FieldName = "Company Code"
        Me.colCompanyCode2.Name = "colCompanyCode2"
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.SeparatorControl15)
        Me.PanelControl17.Controls.Add(Me.PictureEdit4)
        Me.PanelControl17.Controls.Add(Me.GridLookUpEdit1)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(738, 45)
        Me.PanelControl17.TabIndex = 0
        '
        'SeparatorControl15
        '
        Me.SeparatorControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl15.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl15.Location = New System.Drawing.Point(9, 34)
        Me.SeparatorControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl15.Name = "SeparatorControl15"
        Me.SeparatorControl15.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl15.Size = New System.Drawing.Size(728, 11)
        Me.SeparatorControl15.TabIndex = 21
        '
        'PictureEdit4
        '
        Me.PictureEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit4.EditValue = resources.GetObject("PictureEdit4.EditValue")
        Me.PictureEdit4.Location = New System.Drawing.Point(9, 3)
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.PictureEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit4.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit4.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit4.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit4.Size = New System.Drawing.Size(32, 33)
        Me.PictureEdit4.TabIndex = 38
        '
        'GridLookUpEdit1
        '
        Me.GridLookUpEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit1.Location = New System.Drawing.Point(44, 5)
        Me.GridLookUpEdit1.Name = "GridLookUpEdit1"
        Me.GridLookUpEdit1.Properties.AllowFocused = False
        Me.GridLookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GridLookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GridLookUpEdit1.Properties.DataSource = Me.ItemBindingSource
        Me.GridLookUpEdit1.Properties.DisplayMember = "Item Name"
        Me.GridLookUpEdit1.Properties.ImmediatePopup = True
        Me.GridLookUpEdit1.Properties.KeyMember = "SKU/Barcode"
        Me.GridLookUpEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit1.Properties.NullText = "Seach Name..."
        Me.GridLookUpEdit1.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.GridLookUpEdit1.Properties.ValueMember = "id"
        Me.GridLookUpEdit1.Properties.View = Me.GridLookUpEdit1View
        Me.GridLookUpEdit1.Size = New System.Drawing.Size(689, 26)
        Me.GridLookUpEdit1.TabIndex = 36
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemName1})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowColumnHeaders = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colItemName1
        '
        Me.colItemName1.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItemName1.AppearanceCell.Options.UseFont = True
        Me.colItemName1.FieldName = "Item Name"
        Me.colItemName1.Name = "colItemName1"
        Me.colItemName1.Visible = True
        Me.colItemName1.VisibleIndex = 0
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.CmbLayout)
        Me.PanelControl13.Controls.Add(Me.LabelControl19)
        Me.PanelControl13.Controls.Add(Me.LabelControl20)
        Me.PanelControl13.Controls.Add(Me.ChkKotPrint)
        Me.PanelControl13.Controls.Add(Me.SimpleButton22)
        Me.PanelControl13.Controls.Add(Me.lblCounter)
        Me.PanelControl13.Controls.Add(Me.btnClear)
        Me.PanelControl13.Controls.Add(Me.SimpleButton14)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 536)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(738, 78)
        Me.PanelControl13.TabIndex = 3
        '
        'CmbLayout
        '
        Me.CmbLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbLayout.EditValue = "LayOut"
        Me.CmbLayout.Location = New System.Drawing.Point(132, 35)
        Me.CmbLayout.Name = "CmbLayout"
        Me.CmbLayout.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLayout.Properties.Appearance.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbLayout.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbLayout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLayout.Properties.Items.AddRange(New Object() {"LayOut", "LayOut1"})
        Me.CmbLayout.Size = New System.Drawing.Size(131, 20)
        Me.CmbLayout.TabIndex = 27
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(81, 35)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl19.TabIndex = 26
        Me.LabelControl19.Text = "LayOut"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelControl20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseBorderColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelControl20.AppearanceHovered.Options.UseBackColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(3, 55)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(296, 20)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "Develop By : Brasatix Software System"
        '
        'ChkKotPrint
        '
        Me.ChkKotPrint.EditValue = True
        Me.ChkKotPrint.Location = New System.Drawing.Point(9, 9)
    End Sub
End Class
