Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode26 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SelectQuery13 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim allColumns25 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim table51 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter25 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter26 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim TileViewItemElement118 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement119 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement120 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement121 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement122 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.TileViewColumn2.VisibleIndex = 2
        Me.colImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colImage.FieldName = "Image"
        Me.colImage.MinWidth = 10
        Me.colImage.Name = "colImage"
        Me.colImage.Visible = True
        Me.colImage.VisibleIndex = 1
        Me.colImage.Width = 1
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.ReadOnly = True
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 2
        Me.colSellingPrice.FieldName = "Selling Price"
        Me.colSellingPrice.Name = "colSellingPrice"
        Me.colSellingPrice.Visible = True
        Me.colSellingPrice.VisibleIndex = 14
        Me.ColCreditDebit2.Caption = "CreditDebit"
        Me.ColCreditDebit2.FieldName = "CreditDebit"
        Me.ColCreditDebit2.Name = "ColCreditDebit2"
        Me.ColCreditDebit2.Visible = True
        Me.ColCreditDebit2.VisibleIndex = 36
        Me.colGroupName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colGroupName.AppearanceCell.Options.UseFont = True
        Me.colGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.FieldName = "Group Name"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        Me.TileViewColumn14.FieldName = "Selling Price"
        Me.TileViewColumn14.Name = "TileViewColumn14"
        Me.TileViewColumn14.Visible = True
        Me.TileViewColumn14.VisibleIndex = 14
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemButtonEdit1.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.RepositoryItemButtonEdit2.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.RepositoryItemButtonEdit3.AutoHeight = False
        SerializableAppearanceObject11.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject11.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject11.Options.UseFont = True
        SerializableAppearanceObject11.Options.UseForeColor = True
        SerializableAppearanceObject12.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject12.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject12.Options.UseFont = True
        SerializableAppearanceObject12.Options.UseForeColor = True
        SerializableAppearanceObject13.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject13.Options.UseFont = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        SerializableAppearanceObject14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject14.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject14.Options.UseFont = True
        SerializableAppearanceObject14.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleLeft, CType(resources.GetObject("RepositoryItemButtonEdit3.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, SerializableAppearanceObject12, SerializableAppearanceObject13, SerializableAppearanceObject14, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit3.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit3.Name = "RepositoryItemButtonEdit3"
        Me.RepositoryItemButtonEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Type"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        Me.StyleController1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StyleController1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.Appearance.Options.UseBackColor = True
        Me.StyleController1.Appearance.Options.UseFont = True
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.Gainsboro
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SaleInvoiceItemListBindingSource.DataMember = "Sale Invoice Item List"
        Me.SaleInvoiceItemListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.BarManager3.DockControls.Add(Me.barDockControlTop)
        Me.BarManager3.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager3.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager3.DockControls.Add(Me.barDockControlRight)
        Me.BarManager3.DockManager = Me.DockManager1
        Me.BarManager3.Form = Me
        Me.BarManager3.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnCurrentSms, Me.btnClosingSms, Me.btnCurrentEmail, Me.btnClosingEmail, Me.BarButtonItem5, Me.btnTodaySales, Me.btnCashCounter, Me.BarButtonItem6})
        Me.BarManager3.MaxItemId = 13
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager3
        Me.barDockControlTop.Size = New System.Drawing.Size(1475, 0)
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Manager = Me.BarManager3
        Me.barDockControlBottom.Size = New System.Drawing.Size(1475, 0)
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager3
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1475, 0)
        Me.barDockControlRight.Manager = Me.BarManager3
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager3
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        Me.DockPanel2.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.Options.UseBackColor = True
        Me.DockPanel2.Appearance.Options.UseBorderColor = True
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("491b65ea-752f-4bb4-bea0-c78f5a4d0111")
        Me.DockPanel2.Location = New System.Drawing.Point(855, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.None
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(620, 200)
        Me.DockPanel2.Size = New System.Drawing.Size(620, 643)
        Me.DockPanel2.Text = "Search"
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl12)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(612, 616)
        Me.DockPanel2_Container.TabIndex = 0
        Me.PanelControl12.Controls.Add(Me.PanelControl15)
        Me.PanelControl12.Controls.Add(Me.PanelControl14)
        Me.PanelControl12.Controls.Add(Me.PanelControl17)
        Me.PanelControl12.Controls.Add(Me.PanelControl13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(612, 616)
        Me.PanelControl12.TabIndex = 22
        Me.PanelControl15.Controls.Add(Me.GridControl8)
        Me.PanelControl15.Controls.Add(Me.GridControl7)
        Me.PanelControl15.Controls.Add(Me.GridControl6)
        Me.PanelControl15.Controls.Add(Me.GridControl1)
        Me.PanelControl15.Controls.Add(Me.PanelControl16)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 47)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(608, 251)
        Me.PanelControl15.TabIndex = 1
        Me.GridControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl8.DataMember = "Item"
        Me.GridControl8.DataSource = Me.SqlDataSource2
        GridLevelNode26.RelationName = "Level1"
        Me.GridControl8.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode26})
        Me.GridControl8.Location = New System.Drawing.Point(2, 46)
        Me.GridControl8.MainView = Me.TileView5
        Me.GridControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl8.Size = New System.Drawing.Size(604, 202)
        Me.GridControl8.TabIndex = 13
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView5})
        Me.GridControl8.Visible = False
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        table51.MetaSerializable = "30|30|125|742"
        table51.Name = "Item"
        allColumns25.Table = table51
        SelectQuery13.Columns.Add(allColumns25)
        SelectQuery13.FilterString = "[Item.Company Code] = ?Parameter1 And [Item.Status] = ?Parameter2"
        SelectQuery13.GroupFilterString = ""
        SelectQuery13.Name = "Item"
        QueryParameter25.Name = "Parameter1"
        QueryParameter25.Type = GetType(Integer)
        QueryParameter25.ValueInfo = "0"
        QueryParameter26.Name = "Parameter2"
        QueryParameter26.Type = GetType(Boolean)
        QueryParameter26.ValueInfo = "False"
        SelectQuery13.Parameters.Add(QueryParameter25)
        SelectQuery13.Parameters.Add(QueryParameter26)
        SelectQuery13.Tables.Add(table51)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery13})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        Me.TileView5.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView5.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView5.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemNormal.BackColor = System.Drawing.Color.Linen
        Me.TileView5.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn73, Me.TileViewColumn74, Me.TileViewColumn75, Me.TileViewColumn76, Me.TileViewColumn77, Me.TileViewColumn78, Me.TileViewColumn79, Me.TileViewColumn80, Me.TileViewColumn81, Me.TileViewColumn82, Me.TileViewColumn83, Me.TileViewColumn84, Me.TileViewColumn85, Me.TileViewColumn86, Me.TileViewColumn87, Me.TileViewColumn88, Me.TileViewColumn89, Me.TileViewColumn90, Me.TileViewColumn91, Me.TileViewColumn92, Me.TileViewColumn93, Me.TileViewColumn94, Me.TileViewColumn95, Me.TileViewColumn96, Me.TileViewColumn97, Me.TileViewColumn98, Me.TileViewColumn99, Me.TileViewColumn100, Me.TileViewColumn101, Me.TileViewColumn102, Me.TileViewColumn103, Me.TileViewColumn104, Me.TileViewColumn105, Me.TileViewColumn106, Me.TileViewColumn107, Me.TileViewColumn108, Me.ColCreditDebit})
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
        TileViewItemElement118.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement118.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement118.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement118.Appearance.Normal.Options.UseFont = True
        TileViewItemElement118.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement118.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement118.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement118.Appearance.Selected.Options.UseFont = True
        TileViewItemElement118.Column = Me.TileViewColumn74
        TileViewItemElement118.Text = "TileViewColumn74"
        TileViewItemElement118.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement119.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileViewItemElement119.AnchorElementIndex = 0
        TileViewItemElement119.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement119.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement119.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement119.Appearance.Normal.Options.UseFont = True
        TileViewItemElement119.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement119.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement119.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement119.Appearance.Selected.Options.UseFont = True
        TileViewItemElement119.Column = Me.ColCreditDebit
        TileViewItemElement119.Text = "ColCreditDebit"
        TileViewItemElement119.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement120.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement120.AnchorElementIndex = 1
        TileViewItemElement120.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement120.Appearance.Hovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement120.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement120.Appearance.Hovered.Options.UseForeColor = True
        TileViewItemElement120.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement120.Appearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement120.Appearance.Normal.Options.UseFont = True
        TileViewItemElement120.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement120.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement120.Appearance.Pressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement120.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement120.Appearance.Pressed.Options.UseForeColor = True
        TileViewItemElement120.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement120.Appearance.Selected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement120.Appearance.Selected.Options.UseFont = True
        TileViewItemElement120.Appearance.Selected.Options.UseForeColor = True
        TileViewItemElement120.Column = Me.TileViewColumn86
        TileViewItemElement120.Text = "TileViewColumn86"
        TileViewItemElement120.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileView5.TileTemplate.Add(TileViewItemElement118)
        Me.TileView5.TileTemplate.Add(TileViewItemElement119)
        Me.TileView5.TileTemplate.Add(TileViewItemElement120)
        Me.TileViewColumn73.FieldName = "id"
        Me.TileViewColumn73.Name = "TileViewColumn73"
        Me.TileViewColumn73.Visible = True
        Me.TileViewColumn73.VisibleIndex = 0
        Me.TileViewColumn75.FieldName = "Type"
        Me.TileViewColumn75.Name = "TileViewColumn75"
        Me.TileViewColumn75.Visible = True
        Me.TileViewColumn75.VisibleIndex = 3
        Me.TileViewColumn76.FieldName = "HSN/SAC"
        Me.TileViewColumn76.Name = "TileViewColumn76"
        Me.TileViewColumn76.Visible = True
        Me.TileViewColumn76.VisibleIndex = 4
        Me.TileViewColumn77.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn77.Name = "TileViewColumn77"
        Me.TileViewColumn77.Visible = True
        Me.TileViewColumn77.VisibleIndex = 5
        Me.TileViewColumn78.FieldName = "IGST"
        Me.TileViewColumn78.Name = "TileViewColumn78"
        Me.TileViewColumn78.Visible = True
        Me.TileViewColumn78.VisibleIndex = 6
        Me.TileViewColumn79.FieldName = "SGST"
        Me.TileViewColumn79.Name = "TileViewColumn79"
        Me.TileViewColumn79.Visible = True
        Me.TileViewColumn79.VisibleIndex = 7
        Me.TileViewColumn80.FieldName = "CGST"
        Me.TileViewColumn80.Name = "TileViewColumn80"
        Me.TileViewColumn80.Visible = True
        Me.TileViewColumn80.VisibleIndex = 8
        Me.TileViewColumn81.FieldName = "CESS"
        Me.TileViewColumn81.Name = "TileViewColumn81"
        Me.TileViewColumn81.Visible = True
        Me.TileViewColumn81.VisibleIndex = 9
        Me.TileViewColumn82.FieldName = "SKU/Barcode"
        Me.TileViewColumn82.Name = "TileViewColumn82"
        Me.TileViewColumn82.Visible = True
        Me.TileViewColumn82.VisibleIndex = 10
        Me.TileViewColumn83.FieldName = "Cost"
        Me.TileViewColumn83.Name = "TileViewColumn83"
        Me.TileViewColumn83.Visible = True
        Me.TileViewColumn83.VisibleIndex = 11
        Me.TileViewColumn84.FieldName = "Low Stock Alert"
        Me.TileViewColumn84.Name = "TileViewColumn84"
        Me.TileViewColumn84.Visible = True
        Me.TileViewColumn84.VisibleIndex = 12
        Me.TileViewColumn85.FieldName = "Get Order On Alert"
        Me.TileViewColumn85.Name = "TileViewColumn85"
        Me.TileViewColumn85.Visible = True
        Me.TileViewColumn85.VisibleIndex = 13
        Me.TileViewColumn87.FieldName = "Purchase Price"
        Me.TileViewColumn87.Name = "TileViewColumn87"
        Me.TileViewColumn87.Visible = True
        Me.TileViewColumn87.VisibleIndex = 15
        Me.TileViewColumn88.FieldName = "Measure"
        Me.TileViewColumn88.Name = "TileViewColumn88"
        Me.TileViewColumn88.Visible = True
        Me.TileViewColumn88.VisibleIndex = 16
        Me.TileViewColumn89.FieldName = "Discount"
        Me.TileViewColumn89.Name = "TileViewColumn89"
        Me.TileViewColumn89.Visible = True
        Me.TileViewColumn89.VisibleIndex = 17
        Me.TileViewColumn90.FieldName = "Description"
        Me.TileViewColumn90.Name = "TileViewColumn90"
        Me.TileViewColumn90.Visible = True
        Me.TileViewColumn90.VisibleIndex = 18
        Me.TileViewColumn91.FieldName = "Company Code"
        Me.TileViewColumn91.Name = "TileViewColumn91"
        Me.TileViewColumn91.Visible = True
        Me.TileViewColumn91.VisibleIndex = 19
        Me.TileViewColumn92.FieldName = "ExpireDate"
        Me.TileViewColumn92.Name = "TileViewColumn92"
        Me.TileViewColumn92.Visible = True
        Me.TileViewColumn92.VisibleIndex = 20
        Me.TileViewColumn93.FieldName = "Group"
        Me.TileViewColumn93.Name = "TileViewColumn93"
        Me.TileViewColumn93.Visible = True
        Me.TileViewColumn93.VisibleIndex = 21
        Me.TileViewColumn94.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn94.Name = "TileViewColumn94"
        Me.TileViewColumn94.Visible = True
        Me.TileViewColumn94.VisibleIndex = 22
        Me.TileViewColumn95.FieldName = "Sell Include Tax"
        Me.TileViewColumn95.Name = "TileViewColumn95"
        Me.TileViewColumn95.Visible = True
        Me.TileViewColumn95.VisibleIndex = 23
        Me.TileViewColumn96.FieldName = "Purchase Include Tax"
        Me.TileViewColumn96.Name = "TileViewColumn96"
        Me.TileViewColumn96.Visible = True
        Me.TileViewColumn96.VisibleIndex = 24
        Me.TileViewColumn97.FieldName = "Status"
        Me.TileViewColumn97.Name = "TileViewColumn97"
        Me.TileViewColumn97.Visible = True
        Me.TileViewColumn97.VisibleIndex = 25
        Me.TileViewColumn98.FieldName = "Product Type"
        Me.TileViewColumn98.Name = "TileViewColumn98"
        Me.TileViewColumn98.Visible = True
        Me.TileViewColumn98.VisibleIndex = 26
        Me.TileViewColumn99.FieldName = "Brand"
        Me.TileViewColumn99.Name = "TileViewColumn99"
        Me.TileViewColumn99.Visible = True
        Me.TileViewColumn99.VisibleIndex = 27
        Me.TileViewColumn100.FieldName = "Tag"
        Me.TileViewColumn100.Name = "TileViewColumn100"
        Me.TileViewColumn100.Visible = True
        Me.TileViewColumn100.VisibleIndex = 28
        Me.TileViewColumn101.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn101.FieldName = "Variant Type"
        Me.TileViewColumn101.Name = "TileViewColumn101"
        Me.TileViewColumn101.Visible = True
        Me.TileViewColumn101.VisibleIndex = 29
        Me.TileViewColumn102.FieldName = "Variant Name"
        Me.TileViewColumn102.Name = "TileViewColumn102"
        Me.TileViewColumn102.Visible = True
        Me.TileViewColumn102.VisibleIndex = 30
        Me.TileViewColumn103.FieldName = "Find Key"
        Me.TileViewColumn103.Name = "TileViewColumn103"
        Me.TileViewColumn103.Visible = True
        Me.TileViewColumn103.VisibleIndex = 31
        Me.TileViewColumn104.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.TileViewColumn104.FieldName = "Image"
        Me.TileViewColumn104.MinWidth = 10
        Me.TileViewColumn104.Name = "TileViewColumn104"
        Me.TileViewColumn104.Visible = True
        Me.TileViewColumn104.VisibleIndex = 1
        Me.TileViewColumn104.Width = 1
        Me.TileViewColumn105.FieldName = "Hilight Tag"
        Me.TileViewColumn105.Name = "TileViewColumn105"
        Me.TileViewColumn105.Visible = True
        Me.TileViewColumn105.VisibleIndex = 32
        Me.TileViewColumn106.FieldName = "RateEditable"
        Me.TileViewColumn106.Name = "TileViewColumn106"
        Me.TileViewColumn106.Visible = True
        Me.TileViewColumn106.VisibleIndex = 33
        Me.TileViewColumn107.FieldName = "AskWeight"
        Me.TileViewColumn107.Name = "TileViewColumn107"
        Me.TileViewColumn107.Visible = True
        Me.TileViewColumn107.VisibleIndex = 34
        Me.TileViewColumn108.FieldName = "Weight"
        Me.TileViewColumn108.Name = "TileViewColumn108"
        Me.TileViewColumn108.Visible = True
        Me.TileViewColumn108.VisibleIndex = 35
        Me.GridControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl7.DataMember = "Item"
        Me.GridControl7.DataSource = Me.SqlDataSource2
        Me.GridControl7.Location = New System.Drawing.Point(2, 47)
        Me.GridControl7.MainView = Me.TileView4
        Me.GridControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl7.Size = New System.Drawing.Size(604, 202)
        Me.GridControl7.TabIndex = 12
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView4})
        Me.GridControl7.Visible = False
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
        TileViewItemElement121.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement121.Appearance.Normal.Options.UseFont = True
        TileViewItemElement121.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement121.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement121.Column = Me.TileViewColumn38
        TileViewItemElement121.Text = "TileViewColumn38"
        TileViewItemElement121.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement122.Column = Me.TileViewColumn68
        TileViewItemElement122.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement122.ImageLocation = New System.Drawing.Point(0, 20)
        TileViewItemElement122.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.StretchVertical
        TileViewItemElement122.ImageSize = New System.Drawing.Size(210, 90)
        TileViewItemElement122.MaxWidth = 50
        TileViewItemElement122.Text = "TileViewColumn68"
        TileViewItemElement122.Width = 50
        Me.TileView4.TileTemplate.Add(TileViewItemElement121)
        Me.TileView4.TileTemplate.Add(TileViewItemElement122)
        Me.TileViewColumn37.FieldName = "id"
        Me.TileViewColumn37.Name = "TileViewColumn37"
        Me.TileViewColumn37.Visible = True
        Me.TileViewColumn37.VisibleIndex = 0
        Me.TileViewColumn39.FieldName = "Type"
        Me.TileViewColumn39.Name = "TileViewColumn39"
        Me.TileViewColumn39.Visible = True
        Me.TileViewColumn39.VisibleIndex = 3
        Me.TileViewColumn40.FieldName = "HSN/SAC"
    End Sub

End Class
