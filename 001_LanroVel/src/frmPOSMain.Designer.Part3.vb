Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement8 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        '
        'TileViewColumn40
        '
        Me.TileViewColumn40.Name = "TileViewColumn40"
        Me.TileViewColumn40.Visible = True
        Me.TileViewColumn40.VisibleIndex = 4
        '
        'TileViewColumn41
        '
        Me.TileViewColumn41.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn41.Name = "TileViewColumn41"
        Me.TileViewColumn41.Visible = True
        Me.TileViewColumn41.VisibleIndex = 5
        '
        'TileViewColumn42
        '
        Me.TileViewColumn42.FieldName = "IGST"
        Me.TileViewColumn42.Name = "TileViewColumn42"
        Me.TileViewColumn42.Visible = True
        Me.TileViewColumn42.VisibleIndex = 6
        '
        'TileViewColumn43
        '
        Me.TileViewColumn43.FieldName = "SGST"
        Me.TileViewColumn43.Name = "TileViewColumn43"
        Me.TileViewColumn43.Visible = True
        Me.TileViewColumn43.VisibleIndex = 7
        '
        'TileViewColumn44
        '
        Me.TileViewColumn44.FieldName = "CGST"
        Me.TileViewColumn44.Name = "TileViewColumn44"
        Me.TileViewColumn44.Visible = True
        Me.TileViewColumn44.VisibleIndex = 8
        '
        'TileViewColumn45
        '
        Me.TileViewColumn45.FieldName = "CESS"
        Me.TileViewColumn45.Name = "TileViewColumn45"
        Me.TileViewColumn45.Visible = True
        Me.TileViewColumn45.VisibleIndex = 9
        '
        'TileViewColumn46
        '
        Me.TileViewColumn46.FieldName = "SKU/Barcode"
        Me.TileViewColumn46.Name = "TileViewColumn46"
        Me.TileViewColumn46.Visible = True
        Me.TileViewColumn46.VisibleIndex = 10
        '
        'TileViewColumn47
        '
        Me.TileViewColumn47.FieldName = "Cost"
        Me.TileViewColumn47.Name = "TileViewColumn47"
        Me.TileViewColumn47.Visible = True
        Me.TileViewColumn47.VisibleIndex = 11
        '
        'TileViewColumn48
        '
        Me.TileViewColumn48.FieldName = "Low Stock Alert"
        Me.TileViewColumn48.Name = "TileViewColumn48"
        Me.TileViewColumn48.Visible = True
        Me.TileViewColumn48.VisibleIndex = 12
        '
        'TileViewColumn49
        '
        Me.TileViewColumn49.FieldName = "Get Order On Alert"
        Me.TileViewColumn49.Name = "TileViewColumn49"
        Me.TileViewColumn49.Visible = True
        Me.TileViewColumn49.VisibleIndex = 13
        '
        'TileViewColumn50
        '
        Me.TileViewColumn50.FieldName = "Selling Price"
        Me.TileViewColumn50.Name = "TileViewColumn50"
        Me.TileViewColumn50.Visible = True
        Me.TileViewColumn50.VisibleIndex = 14
        '
        'TileViewColumn51
        '
        Me.TileViewColumn51.FieldName = "Purchase Price"
        Me.TileViewColumn51.Name = "TileViewColumn51"
        Me.TileViewColumn51.Visible = True
        Me.TileViewColumn51.VisibleIndex = 15
        '
        'TileViewColumn52
        '
        Me.TileViewColumn52.FieldName = "Measure"
        Me.TileViewColumn52.Name = "TileViewColumn52"
        Me.TileViewColumn52.Visible = True
        Me.TileViewColumn52.VisibleIndex = 16
        '
        'TileViewColumn53
        '
        Me.TileViewColumn53.FieldName = "Discount"
        Me.TileViewColumn53.Name = "TileViewColumn53"
        Me.TileViewColumn53.Visible = True
        Me.TileViewColumn53.VisibleIndex = 17
        '
        'TileViewColumn54
        '
        Me.TileViewColumn54.FieldName = "Description"
        Me.TileViewColumn54.Name = "TileViewColumn54"
        Me.TileViewColumn54.Visible = True
        Me.TileViewColumn54.VisibleIndex = 18
        '
        'TileViewColumn55
        '
        Me.TileViewColumn55.FieldName = "Company Code"
        Me.TileViewColumn55.Name = "TileViewColumn55"
        Me.TileViewColumn55.Visible = True
        Me.TileViewColumn55.VisibleIndex = 19
        '
        'TileViewColumn56
        '
        Me.TileViewColumn56.FieldName = "ExpireDate"
        Me.TileViewColumn56.Name = "TileViewColumn56"
        Me.TileViewColumn56.Visible = True
        Me.TileViewColumn56.VisibleIndex = 20
        '
        'TileViewColumn57
        '
        Me.TileViewColumn57.FieldName = "Group"
        Me.TileViewColumn57.Name = "TileViewColumn57"
        Me.TileViewColumn57.Visible = True
        Me.TileViewColumn57.VisibleIndex = 21
        '
        'TileViewColumn58
        '
        Me.TileViewColumn58.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn58.Name = "TileViewColumn58"
        Me.TileViewColumn58.Visible = True
        Me.TileViewColumn58.VisibleIndex = 22
        '
        'TileViewColumn59
        '
        Me.TileViewColumn59.FieldName = "Sell Include Tax"
        Me.TileViewColumn59.Name = "TileViewColumn59"
        Me.TileViewColumn59.Visible = True
        Me.TileViewColumn59.VisibleIndex = 23
        '
        'TileViewColumn60
        '
        Me.TileViewColumn60.FieldName = "Purchase Include Tax"
        Me.TileViewColumn60.Name = "TileViewColumn60"
        Me.TileViewColumn60.Visible = True
        Me.TileViewColumn60.VisibleIndex = 24
        '
        'TileViewColumn61
        '
        Me.TileViewColumn61.FieldName = "Status"
        Me.TileViewColumn61.Name = "TileViewColumn61"
        Me.TileViewColumn61.Visible = True
        Me.TileViewColumn61.VisibleIndex = 25
        '
        'TileViewColumn62
        '
        Me.TileViewColumn62.FieldName = "Product Type"
        Me.TileViewColumn62.Name = "TileViewColumn62"
        Me.TileViewColumn62.Visible = True
        Me.TileViewColumn62.VisibleIndex = 26
        '
        'TileViewColumn63
        '
        Me.TileViewColumn63.FieldName = "Brand"
        Me.TileViewColumn63.Name = "TileViewColumn63"
        Me.TileViewColumn63.Visible = True
        Me.TileViewColumn63.VisibleIndex = 27
        '
        'TileViewColumn64
        '
        Me.TileViewColumn64.FieldName = "Tag"
        Me.TileViewColumn64.Name = "TileViewColumn64"
        Me.TileViewColumn64.Visible = True
        Me.TileViewColumn64.VisibleIndex = 28
        '
        'TileViewColumn65
        '
        Me.TileViewColumn65.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn65.FieldName = "Variant Type"
        Me.TileViewColumn65.Name = "TileViewColumn65"
        Me.TileViewColumn65.Visible = True
        Me.TileViewColumn65.VisibleIndex = 29
        '
        'TileViewColumn66
        '
        Me.TileViewColumn66.FieldName = "Variant Name"
        Me.TileViewColumn66.Name = "TileViewColumn66"
        Me.TileViewColumn66.Visible = True
        Me.TileViewColumn66.VisibleIndex = 30
        '
        'TileViewColumn67
        '
        Me.TileViewColumn67.FieldName = "Find Key"
        Me.TileViewColumn67.Name = "TileViewColumn67"
        Me.TileViewColumn67.Visible = True
        Me.TileViewColumn67.VisibleIndex = 31
        '
        'TileViewColumn69
        '
        Me.TileViewColumn69.FieldName = "Hilight Tag"
        Me.TileViewColumn69.Name = "TileViewColumn69"
        Me.TileViewColumn69.Visible = True
        Me.TileViewColumn69.VisibleIndex = 32
        '
        'TileViewColumn70
        '
        Me.TileViewColumn70.FieldName = "RateEditable"
        Me.TileViewColumn70.Name = "TileViewColumn70"
        Me.TileViewColumn70.Visible = True
        Me.TileViewColumn70.VisibleIndex = 33
        '
        'TileViewColumn71
        '
        Me.TileViewColumn71.FieldName = "AskWeight"
        Me.TileViewColumn71.Name = "TileViewColumn71"
        Me.TileViewColumn71.Visible = True
        Me.TileViewColumn71.VisibleIndex = 34
        '
        'TileViewColumn72
        '
        Me.TileViewColumn72.FieldName = "Weight"
        Me.TileViewColumn72.Name = "TileViewColumn72"
        Me.TileViewColumn72.Visible = True
        Me.TileViewColumn72.VisibleIndex = 35
        '
        'GridControl6
        '
        Me.GridControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GridControl6.DataMember = "Item"
        Me.GridControl6.DataSource = Me.SqlDataSource2
        Me.GridControl6.Location = New System.Drawing.Point(2, 45)
        Me.GridControl6.MainView = Me.TileView3
        Me.GridControl6.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl6.Size = New System.Drawing.Size(604, 202)
        Me.GridControl6.TabIndex = 11
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView3})
        Me.GridControl6.Visible = False
        '
        'TileView3
        '
        Me.TileView3.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView3.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView3.Appearance.ItemFocused.BorderColor = System.Drawing.Color.Transparent
        Me.TileView3.Appearance.ItemFocused.Options.UseBorderColor = True
        Me.TileView3.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView3.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView3.Appearance.ItemPressed.BorderColor = System.Drawing.Color.Transparent
        Me.TileView3.Appearance.ItemPressed.Options.UseBorderColor = True
        Me.TileView3.Appearance.ItemSelected.BorderColor = System.Drawing.Color.Transparent
        Me.TileView3.Appearance.ItemSelected.Options.UseBorderColor = True
        Me.TileView3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn1, Me.TileViewColumn2, Me.TileViewColumn3, Me.TileViewColumn4, Me.TileViewColumn5, Me.TileViewColumn6, Me.TileViewColumn7, Me.TileViewColumn8, Me.TileViewColumn9, Me.TileViewColumn10, Me.TileViewColumn11, Me.TileViewColumn12, Me.TileViewColumn13, Me.TileViewColumn14, Me.TileViewColumn15, Me.TileViewColumn16, Me.TileViewColumn17, Me.TileViewColumn18, Me.TileViewColumn19, Me.TileViewColumn20, Me.TileViewColumn21, Me.TileViewColumn22, Me.TileViewColumn23, Me.TileViewColumn24, Me.TileViewColumn25, Me.TileViewColumn26, Me.TileViewColumn27, Me.TileViewColumn28, Me.TileViewColumn29, Me.TileViewColumn30, Me.TileViewColumn31, Me.TileViewColumn32, Me.TileViewColumn33, Me.TileViewColumn34, Me.TileViewColumn35, Me.TileViewColumn36, Me.ColCreditDebit1})
        Me.TileView3.ColumnSet.GroupColumn = Me.TileViewColumn30
        Me.TileView3.FocusBorderColor = System.Drawing.Color.Transparent
        Me.TileView3.GridControl = Me.GridControl6
        Me.TileView3.Name = "TileView3"
        Me.TileView3.OptionsTiles.AllowItemHover = True
        Me.TileView3.OptionsTiles.ColumnCount = 4
        Me.TileView3.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView3.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView3.OptionsTiles.ItemBorderVisibility = DevExpress.XtraEditors.TileItemBorderVisibility.Never
        Me.TileView3.OptionsTiles.ItemSize = New System.Drawing.Size(140, 140)
        Me.TileView3.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView3.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView3.OptionsTiles.RowCount = 0
        Me.TileView3.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileView3.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.NeverAnimate
        Me.TileView3.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn30, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement6.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement6.AnchorIndent = 0
        TileViewItemElement6.AnchorOffset = New System.Drawing.Point(10, 0)
        TileViewItemElement6.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement6.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement6.Column = Me.TileViewColumn32
        TileViewItemElement6.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement6.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomOutside
        TileViewItemElement6.ImageSize = New System.Drawing.Size(140, 95)
        TileViewItemElement6.MaxWidth = 50
        TileViewItemElement6.Text = "TileViewColumn32"
        TileViewItemElement6.Width = 50
        TileViewItemElement7.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement7.Appearance.Normal.Options.UseFont = True
        TileViewItemElement7.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement7.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement7.Column = Me.TileViewColumn2
        TileViewItemElement7.Text = "TileViewColumn2"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.TextLocation = New System.Drawing.Point(0, 45)
        Me.TileView3.TileTemplate.Add(TileViewItemElement6)
        Me.TileView3.TileTemplate.Add(TileViewItemElement7)
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.FieldName = "id"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 0
        '
        'TileViewColumn3
        '
        Me.TileViewColumn3.FieldName = "Type"
        Me.TileViewColumn3.Name = "TileViewColumn3"
        Me.TileViewColumn3.Visible = True
        Me.TileViewColumn3.VisibleIndex = 3
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.FieldName = "HSN/SAC"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 4
        '
        'TileViewColumn5
        '
        Me.TileViewColumn5.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn5.Name = "TileViewColumn5"
        Me.TileViewColumn5.Visible = True
        Me.TileViewColumn5.VisibleIndex = 5
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.FieldName = "IGST"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 6
        '
        'TileViewColumn7
        '
        Me.TileViewColumn7.FieldName = "SGST"
        Me.TileViewColumn7.Name = "TileViewColumn7"
        Me.TileViewColumn7.Visible = True
        Me.TileViewColumn7.VisibleIndex = 7
        '
        'TileViewColumn8
        '
        Me.TileViewColumn8.FieldName = "CGST"
        Me.TileViewColumn8.Name = "TileViewColumn8"
        Me.TileViewColumn8.Visible = True
        Me.TileViewColumn8.VisibleIndex = 8
        '
        'TileViewColumn9
        '
        Me.TileViewColumn9.FieldName = "CESS"
        Me.TileViewColumn9.Name = "TileViewColumn9"
        Me.TileViewColumn9.Visible = True
        Me.TileViewColumn9.VisibleIndex = 9
        '
        'TileViewColumn10
        '
        Me.TileViewColumn10.FieldName = "SKU/Barcode"
        Me.TileViewColumn10.Name = "TileViewColumn10"
        Me.TileViewColumn10.Visible = True
        Me.TileViewColumn10.VisibleIndex = 10
        '
        'TileViewColumn11
        '
        Me.TileViewColumn11.FieldName = "Cost"
        Me.TileViewColumn11.Name = "TileViewColumn11"
        Me.TileViewColumn11.Visible = True
        Me.TileViewColumn11.VisibleIndex = 11
        '
        'TileViewColumn12
        '
        Me.TileViewColumn12.FieldName = "Low Stock Alert"
        Me.TileViewColumn12.Name = "TileViewColumn12"
        Me.TileViewColumn12.Visible = True
        Me.TileViewColumn12.VisibleIndex = 12
        '
        'TileViewColumn13
        '
        Me.TileViewColumn13.FieldName = "Get Order On Alert"
        Me.TileViewColumn13.Name = "TileViewColumn13"
        Me.TileViewColumn13.Visible = True
        Me.TileViewColumn13.VisibleIndex = 13
        '
        'TileViewColumn15
        '
        Me.TileViewColumn15.FieldName = "Purchase Price"
        Me.TileViewColumn15.Name = "TileViewColumn15"
        Me.TileViewColumn15.Visible = True
        Me.TileViewColumn15.VisibleIndex = 15
        '
        'TileViewColumn16
        '
        Me.TileViewColumn16.FieldName = "Measure"
        Me.TileViewColumn16.Name = "TileViewColumn16"
        Me.TileViewColumn16.Visible = True
        Me.TileViewColumn16.VisibleIndex = 16
        '
        'TileViewColumn17
        '
        Me.TileViewColumn17.FieldName = "Discount"
        Me.TileViewColumn17.Name = "TileViewColumn17"
        Me.TileViewColumn17.Visible = True
        Me.TileViewColumn17.VisibleIndex = 17
        '
        'TileViewColumn18
        '
        Me.TileViewColumn18.FieldName = "Description"
        Me.TileViewColumn18.Name = "TileViewColumn18"
        Me.TileViewColumn18.Visible = True
        Me.TileViewColumn18.VisibleIndex = 18
        '
        'TileViewColumn19
        '
        Me.TileViewColumn19.FieldName = "Company Code"
        Me.TileViewColumn19.Name = "TileViewColumn19"
        Me.TileViewColumn19.Visible = True
        Me.TileViewColumn19.VisibleIndex = 19
        '
        'TileViewColumn20
        '
        Me.TileViewColumn20.FieldName = "ExpireDate"
        Me.TileViewColumn20.Name = "TileViewColumn20"
        Me.TileViewColumn20.Visible = True
        Me.TileViewColumn20.VisibleIndex = 20
        '
        'TileViewColumn21
        '
        Me.TileViewColumn21.FieldName = "Group"
        Me.TileViewColumn21.Name = "TileViewColumn21"
        Me.TileViewColumn21.Visible = True
        Me.TileViewColumn21.VisibleIndex = 21
        '
        'TileViewColumn22
        '
        Me.TileViewColumn22.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn22.Name = "TileViewColumn22"
        Me.TileViewColumn22.Visible = True
        Me.TileViewColumn22.VisibleIndex = 22
        '
        'TileViewColumn23
        '
        Me.TileViewColumn23.FieldName = "Sell Include Tax"
        Me.TileViewColumn23.Name = "TileViewColumn23"
        Me.TileViewColumn23.Visible = True
        Me.TileViewColumn23.VisibleIndex = 23
        '
        'TileViewColumn24
        '
        Me.TileViewColumn24.FieldName = "Purchase Include Tax"
        Me.TileViewColumn24.Name = "TileViewColumn24"
        Me.TileViewColumn24.Visible = True
        Me.TileViewColumn24.VisibleIndex = 24
        '
        'TileViewColumn25
        '
        Me.TileViewColumn25.FieldName = "Status"
        Me.TileViewColumn25.Name = "TileViewColumn25"
        Me.TileViewColumn25.Visible = True
        Me.TileViewColumn25.VisibleIndex = 25
        '
        'TileViewColumn26
        '
        Me.TileViewColumn26.FieldName = "Product Type"
        Me.TileViewColumn26.Name = "TileViewColumn26"
        Me.TileViewColumn26.Visible = True
        Me.TileViewColumn26.VisibleIndex = 26
        '
        'TileViewColumn27
        '
        Me.TileViewColumn27.FieldName = "Brand"
        Me.TileViewColumn27.Name = "TileViewColumn27"
        Me.TileViewColumn27.Visible = True
        Me.TileViewColumn27.VisibleIndex = 27
        '
        'TileViewColumn28
        '
        Me.TileViewColumn28.FieldName = "Tag"
        Me.TileViewColumn28.Name = "TileViewColumn28"
        Me.TileViewColumn28.Visible = True
        Me.TileViewColumn28.VisibleIndex = 28
        '
        'TileViewColumn29
        '
        Me.TileViewColumn29.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn29.FieldName = "Variant Type"
        Me.TileViewColumn29.Name = "TileViewColumn29"
        Me.TileViewColumn29.Visible = True
        Me.TileViewColumn29.VisibleIndex = 29
        '
        'TileViewColumn30
        '
        Me.TileViewColumn30.FieldName = "Variant Name"
        Me.TileViewColumn30.Name = "TileViewColumn30"
        Me.TileViewColumn30.Visible = True
        Me.TileViewColumn30.VisibleIndex = 30
        '
        'TileViewColumn31
        '
        Me.TileViewColumn31.FieldName = "Find Key"
        Me.TileViewColumn31.Name = "TileViewColumn31"
        Me.TileViewColumn31.Visible = True
        Me.TileViewColumn31.VisibleIndex = 31
        '
        'TileViewColumn33
        '
        Me.TileViewColumn33.FieldName = "Hilight Tag"
        Me.TileViewColumn33.Name = "TileViewColumn33"
        Me.TileViewColumn33.Visible = True
        Me.TileViewColumn33.VisibleIndex = 32
        '
        'TileViewColumn34
        '
        Me.TileViewColumn34.FieldName = "RateEditable"
        Me.TileViewColumn34.Name = "TileViewColumn34"
        Me.TileViewColumn34.Visible = True
        Me.TileViewColumn34.VisibleIndex = 33
        '
        'TileViewColumn35
        '
        Me.TileViewColumn35.FieldName = "AskWeight"
        Me.TileViewColumn35.Name = "TileViewColumn35"
        Me.TileViewColumn35.Visible = True
        Me.TileViewColumn35.VisibleIndex = 34
        '
        'TileViewColumn36
        '
        Me.TileViewColumn36.FieldName = "Weight"
        Me.TileViewColumn36.Name = "TileViewColumn36"
        Me.TileViewColumn36.Visible = True
        Me.TileViewColumn36.VisibleIndex = 35
        '
        'ColCreditDebit1
        '
        Me.ColCreditDebit1.Caption = "CreditDebit"
        Me.ColCreditDebit1.FieldName = "CreditDebit"
        Me.ColCreditDebit1.Name = "ColCreditDebit1"
        Me.ColCreditDebit1.Visible = True
        Me.ColCreditDebit1.VisibleIndex = 36
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Item"
        Me.GridControl1.DataSource = Me.SqlDataSource2
        Me.GridControl1.Location = New System.Drawing.Point(2, 47)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl1.Size = New System.Drawing.Size(604, 202)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'TileView1
        '
        Me.TileView1.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView1.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView1.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid1, Me.colItemName, Me.colType1, Me.GridColumn4, Me.GridColumn5, Me.colIGST1, Me.colSGST1, Me.colCGST1, Me.colCESS1, Me.GridColumn6, Me.colCost, Me.colLowStockAlert, Me.colGetOrderOnAlert, Me.colSellingPrice, Me.colPurchasePrice, Me.colMeasure, Me.colDiscount, Me.colDescription1, Me.colCompanyCode1, Me.colExpireDate, Me.colGroup, Me.colSendSMSOnLowStock, Me.colSellIncludeTax, Me.colPurchaseIncludeTax, Me.colStatus, Me.colProductType, Me.colBrand, Me.colTag, Me.colVariantType, Me.colVariantName, Me.colFindKey, Me.colImage, Me.colHilightTag, Me.colRateEditable, Me.colAskWeight, Me.colWeight, Me.ColCreditDebit2})
        Me.TileView1.ColumnSet.GroupColumn = Me.colVariantName
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsTiles.AllowItemHover = True
        Me.TileView1.OptionsTiles.ColumnCount = 3
        Me.TileView1.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(185, 90)
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(-30, -30, -30, 10)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.NeverAnimate
        Me.TileView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVariantName, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement8.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement8.AnchorIndent = 0
        TileViewItemElement8.AnchorOffset = New System.Drawing.Point(10, 0)
        TileViewItemElement8.Column = Me.colImage
        TileViewItemElement8.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement8.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomOutside
        TileViewItemElement8.ImageSize = New System.Drawing.Size(72, 95)
        TileViewItemElement8.MaxWidth = 50
        TileViewItemElement8.Text = "colImage"
        TileViewItemElement8.Width = 50
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Column = Me.colItemName
        TileViewItemElement2.MaxWidth = 50
        TileViewItemElement2.Text = "colItemName"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement2.TextLocation = New System.Drawing.Point(45, 0)
        TileViewItemElement2.Width = 100
        TileViewItemElement3.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileViewItemElement3.AnchorElementIndex = 1
        TileViewItemElement3.AnchorOffset = New System.Drawing.Point(0, -3)
        TileViewItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement3.Appearance.Normal.ForeColor = System.Drawing.Color.OrangeRed
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement3.Column = Me.colSellingPrice
        TileViewItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement3.Text = "colSellingPrice"
        TileViewItemElement4.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement4.AnchorElementIndex = 2
        TileViewItemElement4.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement4.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement4.Appearance.Normal.Options.UseFont = True
        TileViewItemElement4.Appearance.Pressed.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement4.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement4.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement4.Appearance.Selected.Options.UseFont = True
        TileViewItemElement4.Column = Me.ColCreditDebit2
        TileViewItemElement4.Text = "ColCreditDebit2"
        Me.TileView1.TileTemplate.Add(TileViewItemElement8)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        '
        'colid1
        '
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.Visible = True
        Me.colid1.VisibleIndex = 0
        '
        'colType1
        '
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        Me.colType1.Visible = True
        Me.colType1.VisibleIndex = 3
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "HSN/SAC"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "HSN/SAC Detail"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'colIGST1
        '
        Me.colIGST1.FieldName = "IGST"
        Me.colIGST1.Name = "colIGST1"
        Me.colIGST1.Visible = True
        Me.colIGST1.VisibleIndex = 6
        '
        'colSGST1
        '
        Me.colSGST1.FieldName = "SGST"
        Me.colSGST1.Name = "colSGST1"
        Me.colSGST1.Visible = True
        Me.colSGST1.VisibleIndex = 7
        '
        'colCGST1
        '
        Me.colCGST1.FieldName = "CGST"
        Me.colCGST1.Name = "colCGST1"
        Me.colCGST1.Visible = True
        Me.colCGST1.VisibleIndex = 8
        '
        'colCESS1
        '
        Me.colCESS1.FieldName = "CESS"
        Me.colCESS1.Name = "colCESS1"
        Me.colCESS1.Visible = True
        Me.colCESS1.VisibleIndex = 9
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "SKU/Barcode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 10
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 11
        '
        'colLowStockAlert
        '
        Me.colLowStockAlert.FieldName = "Low Stock Alert"
        Me.colLowStockAlert.Name = "colLowStockAlert"
        Me.colLowStockAlert.Visible = True
        Me.colLowStockAlert.VisibleIndex = 12
        '
        'colGetOrderOnAlert
        '
        Me.colGetOrderOnAlert.FieldName = "Get Order On Alert"
        Me.colGetOrderOnAlert.Name = "colGetOrderOnAlert"
        Me.colGetOrderOnAlert.Visible = True
        Me.colGetOrderOnAlert.VisibleIndex = 13
        '
        'colPurchasePrice
        '
        Me.colPurchasePrice.FieldName = "Purchase Price"
        Me.colPurchasePrice.Name = "colPurchasePrice"
        Me.colPurchasePrice.Visible = True
        Me.colPurchasePrice.VisibleIndex = 15
        '
        'colMeasure
        '
        Me.colMeasure.FieldName = "Measure"
        Me.colMeasure.Name = "colMeasure"
        Me.colMeasure.Visible = True
        Me.colMeasure.VisibleIndex = 16
        '
        'colDiscount
        '
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 17
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 18
        '
        'colCompanyCode1
        '
        Me.colCompanyCode1.FieldName = "Company Code"
        Me.colCompanyCode1.Name = "colCompanyCode1"
        Me.colCompanyCode1.Visible = True
        Me.colCompanyCode1.VisibleIndex = 19
        '
        'colExpireDate
        '
        Me.colExpireDate.FieldName = "ExpireDate"
        Me.colExpireDate.Name = "colExpireDate"
        Me.colExpireDate.Visible = True
        Me.colExpireDate.VisibleIndex = 20
        '
        'colGroup
        '
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 21
        '
        'colSendSMSOnLowStock
        '
        Me.colSendSMSOnLowStock.FieldName = "Send SMS On Low Stock"
        Me.colSendSMSOnLowStock.Name = "colSendSMSOnLowStock"
        Me.colSendSMSOnLowStock.Visible = True
        Me.colSendSMSOnLowStock.VisibleIndex = 22
        '
        'colSellIncludeTax
        '
        Me.colSellIncludeTax.FieldName = "Sell Include Tax"
        Me.colSellIncludeTax.Name = "colSellIncludeTax"
        Me.colSellIncludeTax.Visible = True
        Me.colSellIncludeTax.VisibleIndex = 23
        '
        'colPurchaseIncludeTax
        '
        Me.colPurchaseIncludeTax.FieldName = "Purchase Include Tax"
        Me.colPurchaseIncludeTax.Name = "colPurchaseIncludeTax"
        Me.colPurchaseIncludeTax.Visible = True
        Me.colPurchaseIncludeTax.VisibleIndex = 24
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 25
        '
        'colProductType
        '
        Me.colProductType.FieldName = "Product Type"
        Me.colProductType.Name = "colProductType"
        Me.colProductType.Visible = True
        Me.colProductType.VisibleIndex = 26
        '
        'colBrand
        '
        Me.colBrand.FieldName = "Brand"
        Me.colBrand.Name = "colBrand"
        Me.colBrand.Visible = True
        Me.colBrand.VisibleIndex = 27
        '
        'colTag
        '
        Me.colTag.FieldName = "Tag"
        Me.colTag.Name = "colTag"
        Me.colTag.Visible = True
        Me.colTag.VisibleIndex = 28
        '
        'colVariantType
        '
        Me.colVariantType.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colVariantType.FieldName = "Variant Type"
        Me.colVariantType.Name = "colVariantType"
        Me.colVariantType.Visible = True
        Me.colVariantType.VisibleIndex = 29
        '
        'colVariantName
        '
        Me.colVariantName.FieldName = "Variant Name"
        Me.colVariantName.Name = "colVariantName"
        Me.colVariantName.Visible = True
        Me.colVariantName.VisibleIndex = 30
        '
        'colFindKey
        '
        Me.colFindKey.FieldName = "Find Key"
        Me.colFindKey.Name = "colFindKey"
        Me.colFindKey.Visible = True
        Me.colFindKey.VisibleIndex = 31
        '
        'colHilightTag
        '
        Me.colHilightTag.FieldName = "Hilight Tag"
        Me.colHilightTag.Name = "colHilightTag"
        Me.colHilightTag.Visible = True
        Me.colHilightTag.VisibleIndex = 32
        '
        'colRateEditable
        '
        Me.colRateEditable.FieldName = "RateEditable"
        Me.colRateEditable.Name = "colRateEditable"
        Me.colRateEditable.Visible = True
        Me.colRateEditable.VisibleIndex = 33
        '
        'colAskWeight
        '
        Me.colAskWeight.FieldName = "AskWeight"
        Me.colAskWeight.Name = "colAskWeight"
        Me.colAskWeight.Visible = True
        Me.colAskWeight.VisibleIndex = 34
        '
        'colWeight
        '
        Me.colWeight.FieldName = "Weight"
        Me.colWeight.Name = "colWeight"
        Me.colWeight.Visible = True
        Me.colWeight.VisibleIndex = 35
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit4)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit2)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit3)
        Me.PanelControl16.Controls.Add(Me.SeparatorControl13)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit7)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(604, 40)
        Me.PanelControl16.TabIndex = 0
        '
        'GridLookUpEdit4
        '
        Me.GridLookUpEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit4.Location = New System.Drawing.Point(504, 5)
        Me.GridLookUpEdit4.Name = "GridLookUpEdit4"
        Me.GridLookUpEdit4.Properties.AllowFocused = False
        Me.GridLookUpEdit4.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit4.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit4.Properties.ContextImage = My.Resources.Resources.Tag_Window_16px
        Me.GridLookUpEdit4.Properties.DataSource = Me.TagBindingSource
    End Sub

End Class
