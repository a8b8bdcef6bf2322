<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTableDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PivotGridGroup1 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim ColumnsAll1 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTableDisplay))
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim ColumnsAll2 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTable_Name = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCapacity = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TileView6 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colTable_ID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colType2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompany_ID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colWaiter_ID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCaptain_ID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colWaiter_Name = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCaptain_Name = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.ColCategory = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.ColCategory_ID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField4.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField4.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.Header.Options.UseFont = True
        Me.PivotGridField4.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.Value.Options.UseFont = True
        Me.PivotGridField4.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField4.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField4.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField4.AreaIndex = 0
        Me.PivotGridField4.FieldName = "Capacity"
        Me.PivotGridField4.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Custom
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.UnboundFieldName = "PivotGridField4"
        '
        'colTable_Name
        '
        Me.colTable_Name.FieldName = "Table_Name"
        Me.colTable_Name.Name = "colTable_Name"
        Me.colTable_Name.Visible = True
        Me.colTable_Name.VisibleIndex = 0
        '
        'colCapacity
        '
        Me.colCapacity.FieldName = "Capacity"
        Me.colCapacity.Name = "colCapacity"
        Me.colCapacity.Visible = True
        Me.colCapacity.VisibleIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.GridControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(861, 568)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PivotGridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 272)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(857, 294)
        Me.PanelControl3.TabIndex = 66
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.DataMember = "Table_Master"
        Me.PivotGridControl1.DataSource = Me.SqlDataSource1
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField4, Me.PivotGridField2, Me.PivotGridField3})
        PivotGridGroup1.Fields.Add(Me.PivotGridField4)
        PivotGridGroup1.Hierarchy = Nothing
        PivotGridGroup1.ShowNewValues = True
        Me.PivotGridControl1.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup1})
        Me.PivotGridControl1.Location = New System.Drawing.Point(2, 2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(853, 290)
        Me.PivotGridControl1.TabIndex = 62
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Table1.MetaSerializable = "30|30|125|267"
        Table1.Name = "Table_Master"
        ColumnsAll1.Table = Table1
        SelectQuery1.Columns.Add(ColumnsAll1)
        SelectQuery1.FilterString = "[Table_Master.Company_ID] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.Name = "Table_Master"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridField1.Appearance.Header.Options.UseFont = True
        Me.PivotGridField1.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField1.Appearance.Value.Options.UseFont = True
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.FieldName = "Type"
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField2.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.Header.Options.UseFont = True
        Me.PivotGridField2.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.Value.Options.UseFont = True
        Me.PivotGridField2.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField2.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField2.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 1
        Me.PivotGridField2.Caption = "Table"
        Me.PivotGridField2.FieldName = "Table_Name"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.Cell.Options.UseFont = True
        Me.PivotGridField3.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.CellGrandTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.CellTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.Header.Options.UseFont = True
        Me.PivotGridField3.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.Value.Options.UseFont = True
        Me.PivotGridField3.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.PivotGridField3.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PivotGridField3.Appearance.ValueTotal.Options.UseFont = True
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField3.AreaIndex = 0
        Me.PivotGridField3.FieldName = "Type"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'GridControl3
        '
        Me.GridControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl3.DataMember = "TableMaster"
        Me.GridControl3.DataSource = Me.SqlDataSource3
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl3.Location = New System.Drawing.Point(2, 39)
        Me.GridControl3.MainView = Me.TileView6
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl3.Size = New System.Drawing.Size(857, 233)
        Me.GridControl3.TabIndex = 60
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView6})
        '
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        Table2.MetaSerializable = "30|30|125|267"
        Table2.Name = "Table_Master"
        ColumnsAll2.Table = Table2
        SelectQuery2.Columns.Add(ColumnsAll2)
        SelectQuery2.FilterString = "[Table_Master.Company_ID] = ?Parameter1"
        SelectQuery2.GroupFilterString = ""
        SelectQuery2.Name = "TableMaster"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        SelectQuery2.Parameters.Add(QueryParameter2)
        SelectQuery2.Tables.Add(Table2)
        Me.SqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource3.ResultSchemaSerializable = resources.GetString("SqlDataSource3.ResultSchemaSerializable")
        '
        'TileView6
        '
        Me.TileView6.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView6.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView6.Appearance.ItemFocused.BorderColor = System.Drawing.Color.Transparent
        Me.TileView6.Appearance.ItemFocused.Options.UseBorderColor = True
        Me.TileView6.Appearance.ItemPressed.BorderColor = System.Drawing.Color.Transparent
        Me.TileView6.Appearance.ItemPressed.Options.UseBorderColor = True
        Me.TileView6.Appearance.ItemSelected.BorderColor = System.Drawing.Color.Transparent
        Me.TileView6.Appearance.ItemSelected.Options.UseBorderColor = True
        Me.TileView6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTable_ID, Me.colTable_Name, Me.colCapacity, Me.colType2, Me.colCompany_ID, Me.colWaiter_ID, Me.colCaptain_ID, Me.colWaiter_Name, Me.colCaptain_Name, Me.ColCategory, Me.ColCategory_ID})
        Me.TileView6.ColumnSet.GroupColumn = Me.ColCategory
        Me.TileView6.FocusBorderColor = System.Drawing.Color.Transparent
        Me.TileView6.GridControl = Me.GridControl3
        Me.TileView6.Name = "TileView6"
        Me.TileView6.OptionsTiles.AllowItemHover = True
        Me.TileView6.OptionsTiles.ColumnCount = 8
        Me.TileView6.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView6.OptionsTiles.IndentBetweenGroups = 10
        Me.TileView6.OptionsTiles.ItemSize = New System.Drawing.Size(100, 60)
        Me.TileView6.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView6.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView6.OptionsTiles.RowCount = 0
        Me.TileView6.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView6.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView6.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColCategory, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement1.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement1.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Selected.Options.UseFont = True
        TileViewItemElement1.Column = Me.colTable_Name
        TileViewItemElement1.Text = "colTable_Name"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement2.AnchorElementIndex = 0
        TileViewItemElement2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Hovered.ForeColor = System.Drawing.Color.Maroon
        TileViewItemElement2.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement2.Appearance.Hovered.Options.UseForeColor = True
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Maroon
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement2.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Pressed.ForeColor = System.Drawing.Color.Maroon
        TileViewItemElement2.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement2.Appearance.Pressed.Options.UseForeColor = True
        TileViewItemElement2.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Selected.ForeColor = System.Drawing.Color.Maroon
        TileViewItemElement2.Appearance.Selected.Options.UseFont = True
        TileViewItemElement2.Appearance.Selected.Options.UseForeColor = True
        TileViewItemElement2.Column = Me.colCapacity
        TileViewItemElement2.Text = "colCapacity"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.TextLocation = New System.Drawing.Point(0, 20)
        Me.TileView6.TileTemplate.Add(TileViewItemElement1)
        Me.TileView6.TileTemplate.Add(TileViewItemElement2)
        '
        'colTable_ID
        '
        Me.colTable_ID.FieldName = "Table_ID"
        Me.colTable_ID.Name = "colTable_ID"
        '
        'colType2
        '
        Me.colType2.FieldName = "Type"
        Me.colType2.Name = "colType2"
        Me.colType2.Visible = True
        Me.colType2.VisibleIndex = 2
        '
        'colCompany_ID
        '
        Me.colCompany_ID.FieldName = "Company_ID"
        Me.colCompany_ID.Name = "colCompany_ID"
        '
        'colWaiter_ID
        '
        Me.colWaiter_ID.FieldName = "Waiter_ID"
        Me.colWaiter_ID.Name = "colWaiter_ID"
        '
        'colCaptain_ID
        '
        Me.colCaptain_ID.FieldName = "Captain_ID"
        Me.colCaptain_ID.Name = "colCaptain_ID"
        '
        'colWaiter_Name
        '
        Me.colWaiter_Name.FieldName = "Waiter_Name"
        Me.colWaiter_Name.Name = "colWaiter_Name"
        '
        'colCaptain_Name
        '
        Me.colCaptain_Name.FieldName = "Captain_Name"
        Me.colCaptain_Name.Name = "colCaptain_Name"
        '
        'ColCategory
        '
        Me.ColCategory.Caption = "Category"
        Me.ColCategory.FieldName = "Category"
        Me.ColCategory.Name = "ColCategory"
        Me.ColCategory.OptionsColumn.AllowEdit = False
        Me.ColCategory.OptionsColumn.AllowFocus = False
        Me.ColCategory.Visible = True
        Me.ColCategory.VisibleIndex = 3
        '
        'ColCategory_ID
        '
        Me.ColCategory_ID.Caption = "Category_ID"
        Me.ColCategory_ID.FieldName = "Category_ID"
        Me.ColCategory_ID.Name = "ColCategory_ID"
        Me.ColCategory_ID.OptionsColumn.AllowEdit = False
        Me.ColCategory_ID.OptionsColumn.AllowFocus = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.PictureEdit1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton7)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(857, 37)
        Me.PanelControl2.TabIndex = 65
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(91, 19)
        Me.LabelControl1.TabIndex = 66
        Me.LabelControl1.Text = "Table View"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.EditValue = My.Resources.Resources.Type1
        Me.PictureEdit1.Location = New System.Drawing.Point(147, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(410, 29)
        Me.PictureEdit1.TabIndex = 65
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton1.Location = New System.Drawing.Point(662, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(112, 29)
        Me.SimpleButton1.TabIndex = 63
        Me.SimpleButton1.Text = "Home Delivery"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton2.Location = New System.Drawing.Point(563, 3)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(93, 29)
        Me.SimpleButton2.TabIndex = 64
        Me.SimpleButton2.Text = "Pick up "
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseBorderColor = True
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton7.Image = My.Resources.Resources.Delete
        Me.SimpleButton7.Location = New System.Drawing.Point(779, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(72, 29)
        Me.SimpleButton7.TabIndex = 61
        Me.SimpleButton7.Text = "Close"
        '
        'FrmTableDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 568)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FrmTableDisplay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView6 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colTable_ID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colTable_Name As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCapacity As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colType2 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCompany_ID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colWaiter_ID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCaptain_ID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colWaiter_Name As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCaptain_Name As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColCategory As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents ColCategory_ID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
