<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Receipt
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar1 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Receipt))
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim ShapeTransition1 As DevExpress.Utils.Animation.ShapeTransition = New DevExpress.Utils.Animation.ShapeTransition()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Receipt_BusinessId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_BankName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPaymentMethod = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colAccountName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colReceiptNumber = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.ColReceipt_BusinessId = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.ColBankName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.OfficeNavigationBar1 = New DevExpress.XtraBars.Navigation.OfficeNavigationBar()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Amount"
        Me.GridColumn3.FieldName = "Amount"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.Col_Receipt_BusinessId, Me.Col_BankName})
        GridFormatRule1.Column = Me.GridColumn3
        GridFormatRule1.ColumnApplyTo = Me.GridColumn3
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleDataBar1.PredefinedName = "Mint"
        GridFormatRule1.Rule = FormatConditionRuleDataBar1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoPopulateColumns = False
        '
        'GridColumn1
        '
        StubGlyphOptions1.Type = DevExpress.Utils.Drawing.GlyphBackgroundType.Ellipse
        Me.BehaviorManager1.SetBehaviors(Me.GridColumn1, New DevExpress.Utils.Behaviors.Behavior() {CType(DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions1, New System.Drawing.Size(16, 16)), DevExpress.Utils.Behaviors.Behavior)})
        Me.GridColumn1.Caption = "Business Name"
        Me.GridColumn1.FieldName = "Business Name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Date"
        Me.GridColumn2.FieldName = "Date"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Payment Method"
        Me.GridColumn4.FieldName = "Payment Method"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Bank Name"
        Me.GridColumn5.FieldName = "Bank Name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Note"
        Me.GridColumn6.FieldName = "Note"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Receipt Number"
        Me.GridColumn7.FieldName = "Receipt Number"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "colid"
        Me.GridColumn8.FieldName = "id"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'Col_Receipt_BusinessId
        '
        Me.Col_Receipt_BusinessId.Caption = "GridColumn9"
        Me.Col_Receipt_BusinessId.FieldName = "Receipt_Business Name"
        Me.Col_Receipt_BusinessId.Name = "Col_Receipt_BusinessId"
        '
        'Col_BankName
        '
        Me.Col_BankName.FieldName = "Account Name"
        Me.Col_BankName.Name = "Col_BankName"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView1
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(15, 15)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(451, 422)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1, Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Receipt"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "Business Name"
        Table1.MetaSerializable = "185|30|125|381"
        Table1.Name = "Business"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "id"
        Table2.MetaSerializable = "30|30|125|229"
        Table2.Name = "Receipt"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "Date"
        ColumnExpression3.Table = Table2
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "Amount"
        ColumnExpression4.Table = Table2
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "Payment Method"
        ColumnExpression5.Table = Table2
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Note"
        ColumnExpression6.Table = Table2
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "Receipt Number"
        ColumnExpression7.Table = Table2
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Company Code"
        ColumnExpression8.Table = Table2
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Bank Name"
        Table3.MetaSerializable = "340|30|125|172"
        Table3.Name = "Banks"
        ColumnExpression9.Table = Table3
        Column9.Expression = ColumnExpression9
        Column10.Alias = "Receipt_Business Name"
        ColumnExpression10.ColumnName = "Business Name"
        ColumnExpression10.Table = Table2
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Account Name"
        ColumnExpression11.Table = Table2
        Column11.Expression = ColumnExpression11
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.FilterString = "[Receipt.Company Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.MetaSerializable = "20|20|100|190"
        SelectQuery1.Name = "Receipt"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "1028"
        SelectQuery1.Parameters.Add(QueryParameter1)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "Business Name"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Join1.Parent = Table2
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Account Name"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table3
        Join2.Parent = Table2
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'TileView1
        '
        Me.TileView1.Appearance.GroupText.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileView1.Appearance.GroupText.Options.UseFont = True
        Me.TileView1.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TileView1.Appearance.ItemHovered.BorderColor = System.Drawing.Color.Silver
        Me.TileView1.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemHovered.Options.UseBorderColor = True
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colBusinessName, Me.colDate, Me.colAmount, Me.colPaymentMethod, Me.colAccountName, Me.colNote, Me.colCompanyCode, Me.colReceiptNumber, Me.ColReceipt_BusinessId, Me.TileViewColumn1, Me.ColBankName})
        Me.TileView1.ColumnSet.GroupColumn = Me.colBusinessName
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsBehavior.AllowSmoothScrolling = True
        Me.TileView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Tile.TileViewEditingMode.EditForm
        Me.TileView1.OptionsTiles.AllowItemHover = True
        Me.TileView1.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TileView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBusinessName, DevExpress.Data.ColumnSortOrder.Ascending)})
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Column = Me.colBusinessName
        TileViewItemElement1.Text = "colBusinessName"
        TileViewItemElement2.AnchorIndent = 10
        TileViewItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Gray
        TileViewItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement2.Column = Me.colDate
        TileViewItemElement2.Text = "colDate"
        TileViewItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        TileViewItemElement3.Appearance.Normal.ForeColor = System.Drawing.Color.RoyalBlue
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement3.Column = Me.colAmount
        TileViewItemElement3.Text = "colAmount"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomRight
        TileViewItemElement4.AnchorElementIndex = 4
        TileViewItemElement4.Column = Me.colPaymentMethod
        TileViewItemElement4.Text = "colPaymentMethod"
        TileViewItemElement5.AnchorElementIndex = 0
        TileViewItemElement5.Column = Me.colReceiptNumber
        TileViewItemElement5.Text = "colReceiptNumber"
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        Me.TileView1.TileTemplate.Add(TileViewItemElement5)
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 1
        '
        'colDate
        '
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 2
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAmount.AppearanceCell.ForeColor = System.Drawing.Color.RoyalBlue
        Me.colAmount.AppearanceCell.Options.UseFont = True
        Me.colAmount.AppearanceCell.Options.UseForeColor = True
        Me.colAmount.DisplayFormat.FormatString = "₹ {0}/-"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        '
        'colPaymentMethod
        '
        Me.colPaymentMethod.FieldName = "Payment Method"
        Me.colPaymentMethod.Name = "colPaymentMethod"
        Me.colPaymentMethod.Visible = True
        Me.colPaymentMethod.VisibleIndex = 4
        '
        'colAccountName
        '
        Me.colAccountName.FieldName = "Bank Name"
        Me.colAccountName.Name = "colAccountName"
        Me.colAccountName.Visible = True
        Me.colAccountName.VisibleIndex = 5
        '
        'colNote
        '
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 6
        '
        'colCompanyCode
        '
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        Me.colCompanyCode.Visible = True
        Me.colCompanyCode.VisibleIndex = 7
        '
        'colReceiptNumber
        '
        Me.colReceiptNumber.FieldName = "Receipt Number"
        Me.colReceiptNumber.Name = "colReceiptNumber"
        Me.colReceiptNumber.Visible = True
        Me.colReceiptNumber.VisibleIndex = 8
        '
        'ColReceipt_BusinessId
        '
        Me.ColReceipt_BusinessId.FieldName = "Receipt_Business Name"
        Me.ColReceipt_BusinessId.Name = "ColReceipt_BusinessId"
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.Caption = "TileViewColumn1"
        Me.TileViewColumn1.FieldName = "TileViewColumn1"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.UnboundExpression = "Iif([Date] >= Today(), 'Latest', 'Older')"
        Me.TileViewColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'ColBankName
        '
        Me.ColBankName.FieldName = "Account Name"
        Me.ColBankName.Name = "ColBankName"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Business Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Bank Name"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(165, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(15, 15, 10, 15)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl7)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl6)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PictureEdit1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(722, 452)
        Me.SplitContainerControl1.SplitterPosition = 241
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(8, 198)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Serial:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Receipt Number", True))
        Me.LabelControl6.Location = New System.Drawing.Point(120, 198)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "Amount:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(9, 175)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Payment method:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Payment Method", True))
        Me.LabelControl4.Location = New System.Drawing.Point(120, 175)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Amount:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Amount", True))
        Me.LabelControl2.Location = New System.Drawing.Point(120, 152)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Amount:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(9, 152)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Amount:"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.EditValue = My.Resources.Resources.Money_96px
        Me.PictureEdit1.Location = New System.Drawing.Point(9, 41)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.Padding = New System.Windows.Forms.Padding(5)
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(105, 96)
        Me.PictureEdit1.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Business Name", True))
        Me.LabelControl1.Location = New System.Drawing.Point(9, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "LabelControl1"
        '
        'OfficeNavigationBar1
        '
        Me.OfficeNavigationBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OfficeNavigationBar1.Items.AddRange(New DevExpress.XtraBars.Navigation.NavigationBarItem() {Me.NavigationBarItem1, Me.NavigationBarItem2})
        Me.OfficeNavigationBar1.Location = New System.Drawing.Point(0, 452)
        Me.OfficeNavigationBar1.Name = "OfficeNavigationBar1"
        Me.OfficeNavigationBar1.SelectedItem = Me.NavigationBarItem1
        Me.OfficeNavigationBar1.Size = New System.Drawing.Size(887, 45)
        Me.OfficeNavigationBar1.TabIndex = 2
        Me.OfficeNavigationBar1.Text = "OfficeNavigationBar1"
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "List"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "Card"
        '
        'SharedImageCollection1
        '
        '
        '
        '
        Me.SharedImageCollection1.ImageSource.ImageStream = CType(resources.GetObject("SharedImageCollection1.ImageSource.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(0, "NewGrooveContact.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(1, "QuickSearchToRecipient.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(2, "LevelSelection.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(3, "GroupWorkflowTaskSummaryNew.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(4, "ListSetting.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(5, "GroupInkTools.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(6, "MailSelectNames.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(7, "fff")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(8, "AdvancedFilterDialog.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(9, "ss")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(10, "GroupItems.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(11, "FilterClear.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(12, "add_32x32.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(13, "feature_16x16.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(14, "OmsNewTextMessage.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(15, "DeleteItem.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(16, "FileInternetFax.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(17, "FileInternetFax.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(18, "SortRemoveAllSorts.png")
        Me.SharedImageCollection1.ImageSource.Images.SetKeyName(19, "SubConvert.png")
        Me.SharedImageCollection1.ParentControl = Me
        '
        'TransitionManager1
        '
        Me.TransitionManager1.ShowWaitingIndicator = False
        Transition1.BarWaitingIndicatorProperties.Caption = ""
        Transition1.BarWaitingIndicatorProperties.Description = ""
        Transition1.Control = Me
        Transition1.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.LineWaitingIndicatorProperties.Caption = ""
        Transition1.LineWaitingIndicatorProperties.Description = ""
        Transition1.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.RingWaitingIndicatorProperties.Caption = ""
        Transition1.RingWaitingIndicatorProperties.Description = ""
        Transition1.TransitionType = ShapeTransition1
        Transition1.WaitingIndicatorProperties.Caption = ""
        Transition1.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition1)
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Nothing
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 165
        Me.NavBarControl1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarControl1.Size = New System.Drawing.Size(165, 452)
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'Receipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Controls.Add(Me.OfficeNavigationBar1)
        Me.Name = "Receipt"
        Me.Size = New System.Drawing.Size(887, 497)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colPaymentMethod As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colAccountName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCompanyCode As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colReceiptNumber As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TileViewColumn1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OfficeNavigationBar1 As DevExpress.XtraBars.Navigation.OfficeNavigationBar
    Friend WithEvents NavigationBarItem1 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem2 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents SharedImageCollection1 As DevExpress.Utils.SharedImageCollection
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents Col_Receipt_BusinessId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColReceipt_BusinessId As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents ColBankName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Col_BankName As DevExpress.XtraGrid.Columns.GridColumn
End Class
