Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain1))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim AllColumns1 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement11 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement12 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        '
        'RepositoryItemButtonEdit3
        '
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject1.Options.UseFont = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject2.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject2.Options.UseFont = True
        SerializableAppearanceObject2.Options.UseForeColor = True
        SerializableAppearanceObject3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject3.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject3.Options.UseFont = True
        SerializableAppearanceObject3.Options.UseForeColor = True
        SerializableAppearanceObject4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject4.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject4.Options.UseFont = True
        SerializableAppearanceObject4.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit3.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit3.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit3.Name = "RepositoryItemButtonEdit3"
        Me.RepositoryItemButtonEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Type"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'StyleController1
        '
        Me.StyleController1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StyleController1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.Appearance.Options.UseBackColor = True
        Me.StyleController1.Appearance.Options.UseFont = True
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.Gainsboro
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'SaleInvoiceItemListBindingSource
        '
        Me.SaleInvoiceItemListBindingSource.DataMember = "Sale Invoice Item List"
        Me.SaleInvoiceItemListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnCurrentSms, Me.btnClosingSms, Me.btnCurrentEmail, Me.btnClosingEmail, Me.BarButtonItem5, Me.btnTodaySales, Me.btnCashCounter})
        Me.BarManager1.MaxItemId = 12
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1615, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1615, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1615, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'DockPanel2
        '
        Me.DockPanel2.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.Options.UseBackColor = True
        Me.DockPanel2.Appearance.Options.UseBorderColor = True
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("491b65ea-752f-4bb4-bea0-c78f5a4d0111")
        Me.DockPanel2.Location = New System.Drawing.Point(995, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.None
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(620, 200)
        Me.DockPanel2.Size = New System.Drawing.Size(620, 643)
        Me.DockPanel2.Text = "Search"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl12)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(612, 616)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.PanelControl15)
        Me.PanelControl12.Controls.Add(Me.PanelControl14)
        Me.PanelControl12.Controls.Add(Me.PanelControl17)
        Me.PanelControl12.Controls.Add(Me.PanelControl13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(612, 616)
        Me.PanelControl12.TabIndex = 22
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.GridControl8)
        Me.PanelControl15.Controls.Add(Me.GridControl7)
        Me.PanelControl15.Controls.Add(Me.GridControl6)
        Me.PanelControl15.Controls.Add(Me.GridControl1)
        Me.PanelControl15.Controls.Add(Me.PanelControl16)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 47)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(608, 259)
        Me.PanelControl15.TabIndex = 1
        '
        'GridControl8
        '
        Me.GridControl8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl8.DataMember = "Item"
        Me.GridControl8.DataSource = Me.SqlDataSource2
        GridLevelNode3.RelationName = "Level1"
        Me.GridControl8.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        Me.GridControl8.Location = New System.Drawing.Point(2, 46)
        Me.GridControl8.MainView = Me.TileView5
        Me.GridControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl8.Size = New System.Drawing.Size(604, 210)
        Me.GridControl8.TabIndex = 13
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView5})
        Me.GridControl8.Visible = False
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Table1.MetaSerializable = "30|30|125|740"
        Table1.Name = "Item"
        AllColumns1.Table = Table1
        SelectQuery2.Columns.Add(AllColumns1)
        SelectQuery2.FilterString = "[Item.Company Code] = ?Parameter1 And [Item.Status] = ?Parameter2"
        SelectQuery2.GroupFilterString = ""
        SelectQuery2.MetaSerializable = "20|20|100|649"
        SelectQuery2.Name = "Item"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Boolean)
        QueryParameter2.ValueInfo = "False"
        SelectQuery2.Parameters.Add(QueryParameter1)
        SelectQuery2.Parameters.Add(QueryParameter2)
        SelectQuery2.Tables.Add(Table1)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'TileView5
        '
        Me.TileView5.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView5.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView5.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemNormal.BackColor = System.Drawing.Color.Linen
        Me.TileView5.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn73, Me.TileViewColumn74, Me.TileViewColumn75, Me.TileViewColumn76, Me.TileViewColumn77, Me.TileViewColumn78, Me.TileViewColumn79, Me.TileViewColumn80, Me.TileViewColumn81, Me.TileViewColumn82, Me.TileViewColumn83, Me.TileViewColumn84, Me.TileViewColumn85, Me.TileViewColumn86, Me.TileViewColumn87, Me.TileViewColumn88, Me.TileViewColumn89, Me.TileViewColumn90, Me.TileViewColumn91, Me.TileViewColumn92, Me.TileViewColumn93, Me.TileViewColumn94, Me.TileViewColumn95, Me.TileViewColumn96, Me.TileViewColumn97, Me.TileViewColumn98, Me.TileViewColumn99, Me.TileViewColumn100, Me.TileViewColumn101, Me.TileViewColumn102, Me.TileViewColumn103, Me.TileViewColumn104, Me.TileViewColumn105, Me.TileViewColumn106, Me.TileViewColumn107, Me.TileViewColumn108})
        Me.TileView5.ColumnSet.GroupColumn = Me.TileViewColumn102
        Me.TileView5.GridControl = Me.GridControl8
        Me.TileView5.Name = "TileView5"
        Me.TileView5.OptionsTiles.AllowItemHover = True
        Me.TileView5.OptionsTiles.ColumnCount = 3
        Me.TileView5.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView5.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView5.OptionsTiles.ItemSize = New System.Drawing.Size(180, 70)
        Me.TileView5.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView5.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView5.OptionsTiles.RowCount = 0
        Me.TileView5.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView5.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView5.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn102, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement9.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement9.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement9.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement9.Appearance.Normal.Options.UseFont = True
        TileViewItemElement9.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement9.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement9.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement9.Appearance.Selected.Options.UseFont = True
        TileViewItemElement9.Column = Me.TileViewColumn74
        TileViewItemElement9.Text = "TileViewColumn74"
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement10.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement10.Appearance.Hovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement10.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement10.Appearance.Hovered.Options.UseForeColor = True
        TileViewItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement10.Appearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement10.Appearance.Normal.Options.UseFont = True
        TileViewItemElement10.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement10.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement10.Appearance.Pressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement10.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement10.Appearance.Pressed.Options.UseForeColor = True
        TileViewItemElement10.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement10.Appearance.Selected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement10.Appearance.Selected.Options.UseFont = True
        TileViewItemElement10.Appearance.Selected.Options.UseForeColor = True
        TileViewItemElement10.Column = Me.TileViewColumn86
        TileViewItemElement10.StretchHorizontal = True
        TileViewItemElement10.StretchVertical = True
        TileViewItemElement10.Text = "TileViewColumn86"
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileView5.TileTemplate.Add(TileViewItemElement9)
        Me.TileView5.TileTemplate.Add(TileViewItemElement10)
        '
        'TileViewColumn73
        '
        Me.TileViewColumn73.FieldName = "id"
        Me.TileViewColumn73.Name = "TileViewColumn73"
        Me.TileViewColumn73.Visible = True
        Me.TileViewColumn73.VisibleIndex = 0
        '
        'TileViewColumn75
        '
        Me.TileViewColumn75.FieldName = "Type"
        Me.TileViewColumn75.Name = "TileViewColumn75"
        Me.TileViewColumn75.Visible = True
        Me.TileViewColumn75.VisibleIndex = 3
        '
        'TileViewColumn76
        '
        Me.TileViewColumn76.FieldName = "HSN/SAC"
        Me.TileViewColumn76.Name = "TileViewColumn76"
        Me.TileViewColumn76.Visible = True
        Me.TileViewColumn76.VisibleIndex = 4
        '
        'TileViewColumn77
        '
        Me.TileViewColumn77.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn77.Name = "TileViewColumn77"
        Me.TileViewColumn77.Visible = True
        Me.TileViewColumn77.VisibleIndex = 5
        '
        'TileViewColumn78
        '
        Me.TileViewColumn78.FieldName = "IGST"
        Me.TileViewColumn78.Name = "TileViewColumn78"
        Me.TileViewColumn78.Visible = True
        Me.TileViewColumn78.VisibleIndex = 6
        '
        'TileViewColumn79
        '
        Me.TileViewColumn79.FieldName = "SGST"
        Me.TileViewColumn79.Name = "TileViewColumn79"
        Me.TileViewColumn79.Visible = True
        Me.TileViewColumn79.VisibleIndex = 7
        '
        'TileViewColumn80
        '
        Me.TileViewColumn80.FieldName = "CGST"
        Me.TileViewColumn80.Name = "TileViewColumn80"
        Me.TileViewColumn80.Visible = True
        Me.TileViewColumn80.VisibleIndex = 8
        '
        'TileViewColumn81
        '
        Me.TileViewColumn81.FieldName = "CESS"
        Me.TileViewColumn81.Name = "TileViewColumn81"
        Me.TileViewColumn81.Visible = True
        Me.TileViewColumn81.VisibleIndex = 9
        '
        'TileViewColumn82
        '
        Me.TileViewColumn82.FieldName = "SKU/Barcode"
        Me.TileViewColumn82.Name = "TileViewColumn82"
        Me.TileViewColumn82.Visible = True
        Me.TileViewColumn82.VisibleIndex = 10
        '
        'TileViewColumn83
        '
        Me.TileViewColumn83.FieldName = "Cost"
        Me.TileViewColumn83.Name = "TileViewColumn83"
        Me.TileViewColumn83.Visible = True
        Me.TileViewColumn83.VisibleIndex = 11
        '
        'TileViewColumn84
        '
        Me.TileViewColumn84.FieldName = "Low Stock Alert"
        Me.TileViewColumn84.Name = "TileViewColumn84"
        Me.TileViewColumn84.Visible = True
        Me.TileViewColumn84.VisibleIndex = 12
        '
        'TileViewColumn85
        '
        Me.TileViewColumn85.FieldName = "Get Order On Alert"
        Me.TileViewColumn85.Name = "TileViewColumn85"
        Me.TileViewColumn85.Visible = True
        Me.TileViewColumn85.VisibleIndex = 13
        '
        'TileViewColumn87
        '
        Me.TileViewColumn87.FieldName = "Purchase Price"
        Me.TileViewColumn87.Name = "TileViewColumn87"
        Me.TileViewColumn87.Visible = True
        Me.TileViewColumn87.VisibleIndex = 15
        '
        'TileViewColumn88
        '
        Me.TileViewColumn88.FieldName = "Measure"
        Me.TileViewColumn88.Name = "TileViewColumn88"
        Me.TileViewColumn88.Visible = True
        Me.TileViewColumn88.VisibleIndex = 16
        '
        'TileViewColumn89
        '
        Me.TileViewColumn89.FieldName = "Discount"
        Me.TileViewColumn89.Name = "TileViewColumn89"
        Me.TileViewColumn89.Visible = True
        Me.TileViewColumn89.VisibleIndex = 17
        '
        'TileViewColumn90
        '
        Me.TileViewColumn90.FieldName = "Description"
        Me.TileViewColumn90.Name = "TileViewColumn90"
        Me.TileViewColumn90.Visible = True
        Me.TileViewColumn90.VisibleIndex = 18
        '
        'TileViewColumn91
        '
        Me.TileViewColumn91.FieldName = "Company Code"
        Me.TileViewColumn91.Name = "TileViewColumn91"
        Me.TileViewColumn91.Visible = True
        Me.TileViewColumn91.VisibleIndex = 19
        '
        'TileViewColumn92
        '
        Me.TileViewColumn92.FieldName = "ExpireDate"
        Me.TileViewColumn92.Name = "TileViewColumn92"
        Me.TileViewColumn92.Visible = True
        Me.TileViewColumn92.VisibleIndex = 20
        '
        'TileViewColumn93
        '
        Me.TileViewColumn93.FieldName = "Group"
        Me.TileViewColumn93.Name = "TileViewColumn93"
        Me.TileViewColumn93.Visible = True
        Me.TileViewColumn93.VisibleIndex = 21
        '
        'TileViewColumn94
        '
        Me.TileViewColumn94.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn94.Name = "TileViewColumn94"
        Me.TileViewColumn94.Visible = True
        Me.TileViewColumn94.VisibleIndex = 22
        '
        'TileViewColumn95
        '
        Me.TileViewColumn95.FieldName = "Sell Include Tax"
        Me.TileViewColumn95.Name = "TileViewColumn95"
        Me.TileViewColumn95.Visible = True
        Me.TileViewColumn95.VisibleIndex = 23
        '
        'TileViewColumn96
        '
        Me.TileViewColumn96.FieldName = "Purchase Include Tax"
        Me.TileViewColumn96.Name = "TileViewColumn96"
        Me.TileViewColumn96.Visible = True
        Me.TileViewColumn96.VisibleIndex = 24
        '
        'TileViewColumn97
        '
        Me.TileViewColumn97.FieldName = "Status"
        Me.TileViewColumn97.Name = "TileViewColumn97"
        Me.TileViewColumn97.Visible = True
        Me.TileViewColumn97.VisibleIndex = 25
        '
        'TileViewColumn98
        '
        Me.TileViewColumn98.FieldName = "Product Type"
        Me.TileViewColumn98.Name = "TileViewColumn98"
        Me.TileViewColumn98.Visible = True
        Me.TileViewColumn98.VisibleIndex = 26
        '
        'TileViewColumn99
        '
        Me.TileViewColumn99.FieldName = "Brand"
        Me.TileViewColumn99.Name = "TileViewColumn99"
        Me.TileViewColumn99.Visible = True
        Me.TileViewColumn99.VisibleIndex = 27
        '
        'TileViewColumn100
        '
        Me.TileViewColumn100.FieldName = "Tag"
        Me.TileViewColumn100.Name = "TileViewColumn100"
        Me.TileViewColumn100.Visible = True
        Me.TileViewColumn100.VisibleIndex = 28
        '
        'TileViewColumn101
        '
        Me.TileViewColumn101.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn101.FieldName = "Variant Type"
        Me.TileViewColumn101.Name = "TileViewColumn101"
        Me.TileViewColumn101.Visible = True
        Me.TileViewColumn101.VisibleIndex = 29
        '
        'TileViewColumn102
        '
        Me.TileViewColumn102.FieldName = "Variant Name"
        Me.TileViewColumn102.Name = "TileViewColumn102"
        Me.TileViewColumn102.Visible = True
        Me.TileViewColumn102.VisibleIndex = 30
        '
        'TileViewColumn103
        '
        Me.TileViewColumn103.FieldName = "Find Key"
        Me.TileViewColumn103.Name = "TileViewColumn103"
        Me.TileViewColumn103.Visible = True
        Me.TileViewColumn103.VisibleIndex = 31
        '
        'TileViewColumn104
        '
        Me.TileViewColumn104.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.TileViewColumn104.FieldName = "Image"
        Me.TileViewColumn104.MinWidth = 10
        Me.TileViewColumn104.Name = "TileViewColumn104"
        Me.TileViewColumn104.Visible = True
        Me.TileViewColumn104.VisibleIndex = 1
        Me.TileViewColumn104.Width = 1
        '
        'TileViewColumn105
        '
        Me.TileViewColumn105.FieldName = "Hilight Tag"
        Me.TileViewColumn105.Name = "TileViewColumn105"
        Me.TileViewColumn105.Visible = True
        Me.TileViewColumn105.VisibleIndex = 32
        '
        'TileViewColumn106
        '
        Me.TileViewColumn106.FieldName = "RateEditable"
        Me.TileViewColumn106.Name = "TileViewColumn106"
        Me.TileViewColumn106.Visible = True
        Me.TileViewColumn106.VisibleIndex = 33
        '
        'TileViewColumn107
        '
        Me.TileViewColumn107.FieldName = "AskWeight"
        Me.TileViewColumn107.Name = "TileViewColumn107"
        Me.TileViewColumn107.Visible = True
        Me.TileViewColumn107.VisibleIndex = 34
        '
        'TileViewColumn108
        '
        Me.TileViewColumn108.FieldName = "Weight"
        Me.TileViewColumn108.Name = "TileViewColumn108"
        Me.TileViewColumn108.Visible = True
        Me.TileViewColumn108.VisibleIndex = 35
        '
        'GridControl7
        '
        Me.GridControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl7.DataMember = "Item"
        Me.GridControl7.DataSource = Me.SqlDataSource2
        Me.GridControl7.Location = New System.Drawing.Point(2, 47)
        Me.GridControl7.MainView = Me.TileView4
        Me.GridControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl7.Size = New System.Drawing.Size(604, 210)
        Me.GridControl7.TabIndex = 12
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView4})
        Me.GridControl7.Visible = False
        '
        'TileView4
        '
        Me.TileView4.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView4.Appearance.EmptySpace.Options.UseBackColor = True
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
        Me.TileView4.OptionsTiles.ItemSize = New System.Drawing.Size(135, 140)
        Me.TileView4.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView4.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView4.OptionsTiles.RowCount = 0
        Me.TileView4.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView4.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn66, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement11.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement11.Appearance.Normal.Options.UseFont = True
        TileViewItemElement11.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement11.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement11.Column = Me.TileViewColumn38
        TileViewItemElement11.Text = "TileViewColumn38"
        TileViewItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement12.Column = Me.TileViewColumn68
        TileViewItemElement12.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement12.ImageLocation = New System.Drawing.Point(0, 20)
        TileViewItemElement12.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomCropped
        TileViewItemElement12.ImageSize = New System.Drawing.Size(210, 90)
        TileViewItemElement12.MaxWidth = 50
        TileViewItemElement12.Text = "TileViewColumn68"
        TileViewItemElement12.Width = 50
        Me.TileView4.TileTemplate.Add(TileViewItemElement11)
        Me.TileView4.TileTemplate.Add(TileViewItemElement12)
        '
        'TileViewColumn37
        '
        Me.TileViewColumn37.FieldName = "id"
        Me.TileViewColumn37.Name = "TileViewColumn37"
        Me.TileViewColumn37.Visible = True
        Me.TileViewColumn37.VisibleIndex = 0
        '
        'TileViewColumn39
        '
        Me.TileViewColumn39.FieldName = "Type"
        Me.TileViewColumn39.Name = "TileViewColumn39"
        Me.TileViewColumn39.Visible = True
        Me.TileViewColumn39.VisibleIndex = 3
        '
        'TileViewColumn40
        '
        Me.TileViewColumn40.FieldName = "HSN/SAC"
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
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemSpinEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'RepositoryItemSpinEdit4
        '
        Me.RepositoryItemSpinEdit4.AutoHeight = False
        Me.RepositoryItemSpinEdit4.Name = "RepositoryItemSpinEdit4"
        '
        'RepositoryItemSpinEdit5
        '
        Me.RepositoryItemSpinEdit5.AutoHeight = False
        Me.RepositoryItemSpinEdit5.Name = "RepositoryItemSpinEdit5"
        '
        'RepositoryItemSpinEdit6
        '
        Me.RepositoryItemSpinEdit6.AutoHeight = False
        Me.RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'RepositoryItemPictureEdit4
        '
        Me.RepositoryItemPictureEdit4.Name = "RepositoryItemPictureEdit4"
        '
        'RepositoryItemSpinEdit7
        '
        Me.RepositoryItemSpinEdit7.AutoHeight = False
        Me.RepositoryItemSpinEdit7.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RepositoryItemSpinEdit7.Name = "RepositoryItemSpinEdit7"
        '
        'frmPOSMain1
        '
        Me.ClientSize = New System.Drawing.Size(1615, 643)
        Me.Name = "frmPOSMain1"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SqlDataSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
