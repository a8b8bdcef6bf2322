<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBank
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
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar1 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar2 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim DoughnutSeriesLabel1 As DevExpress.XtraCharts.DoughnutSeriesLabel = New DevExpress.XtraCharts.DoughnutSeriesLabel()
        Dim SeriesPoint1 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("Credit", New Object() {CType(100.0R, Double)}, 0)
        Dim SeriesPoint2 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("Debit", New Object() {CType(200.0R, Double)}, 1)
        Dim DoughnutSeriesView1 As DevExpress.XtraCharts.DoughnutSeriesView = New DevExpress.XtraCharts.DoughnutSeriesView()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim BarSlideAnimation1 As DevExpress.XtraCharts.BarSlideAnimation = New DevExpress.XtraCharts.BarSlideAnimation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBank))
        Me.colClosingBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.newclosing = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBusinessName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colid2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreditDebit1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBusinessBalance_id = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreditDebit = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdenty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionContentContainer1 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccordionControl1.SuspendLayout()
        Me.AccordionContentContainer1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colClosingBalance
        '
        Me.colClosingBalance.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colClosingBalance.AppearanceCell.Options.UseFont = True
        Me.colClosingBalance.FieldName = "Closing Balance"
        Me.colClosingBalance.Name = "colClosingBalance"
        '
        'newclosing
        '
        Me.newclosing.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newclosing.AppearanceCell.Options.UseFont = True
        Me.newclosing.Caption = "Closing"
        Me.newclosing.FieldName = "newclosing"
        Me.newclosing.Name = "newclosing"
        Me.newclosing.UnboundExpression = "Iif([Closing Balance] < 0, Replace([Closing Balance], '-', '') + ' Debit', [Clo" & _
    "sing Balance] + ' Credit')"
        Me.newclosing.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.newclosing.Visible = True
        Me.newclosing.VisibleIndex = 6
        '
        'colDebit
        '
        Me.colDebit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDebit.AppearanceCell.Options.UseFont = True
        Me.colDebit.FieldName = "Debit"
        Me.colDebit.Name = "colDebit"
        Me.colDebit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Debit", "SUM={0:0.##}")})
        Me.colDebit.Visible = True
        Me.colDebit.VisibleIndex = 4
        '
        'colCredit
        '
        Me.colCredit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCredit.AppearanceCell.Options.UseFont = True
        Me.colCredit.FieldName = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "SUM={0:0.##}")})
        Me.colCredit.Visible = True
        Me.colCredit.VisibleIndex = 3
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(16, 2)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.SearchButton(-1, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("SearchControl1.Properties.Buttons"), System.Drawing.Image), True, True)})
        Me.SearchControl1.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SearchControl1.Properties.ShowClearButton = False
        Me.SearchControl1.Size = New System.Drawing.Size(223, 22)
        Me.SearchControl1.TabIndex = 4
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.InsertGalleryImage("sort.png", "devav/actions/reverssort_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("devav/actions/reverssort_32x32.png"), 0)
        Me.ImageCollection1.Images.SetKeyName(0, "sort.png")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.GroupDiagramStylesClassic, "group.png", GetType(My.Resources.Resources), 1, "GroupDiagramStylesClassic")
        Me.ImageCollection1.Images.SetKeyName(1, "group.png")
        Me.ImageCollection1.Images.SetKeyName(2, "SortRemoveAllSorts.png")
        Me.ImageCollection1.Images.SetKeyName(3, "GroupItems.png")
        Me.ImageCollection1.Images.SetKeyName(4, "FilterClear.png")
        Me.ImageCollection1.Images.SetKeyName(5, "FilterNew.png")
        Me.ImageCollection1.Images.SetKeyName(6, "SortUp.png")
        Me.ImageCollection1.Images.SetKeyName(7, "GroupLevel.png")
        Me.ImageCollection1.Images.SetKeyName(8, "Time_16x16.png")
        Me.ImageCollection1.Images.SetKeyName(9, "SortDown.png")
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl3.DataMember = "Bank Balance"
        Me.GridControl3.DataSource = Me.SqlDataSource1
        Me.GridControl3.Location = New System.Drawing.Point(4, 33)
        Me.GridControl3.MainView = Me.AdvBandedGridView2
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.GridControl3.Size = New System.Drawing.Size(250, 367)
        Me.GridControl3.TabIndex = 6
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView2})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "Clossing Balance"
        Table1.MetaSerializable = "30|30|125|132"
        Table1.Name = "Bank Balance"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "Bank Name"
        Table2.MetaSerializable = "185|30|125|170"
        Table2.Name = "Banks"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "id"
        ColumnExpression3.Table = Table2
        Column3.Expression = ColumnExpression3
        Column4.Alias = "Bank Balance_id"
        ColumnExpression4.ColumnName = "id"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.FilterString = "[Bank Balance.Company Code] = ?Parameter1"
        SelectQuery1.Name = "Bank Balance"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "BankName"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table2
        Join1.Parent = Table1
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table2)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'AdvBandedGridView2
        '
        Me.AdvBandedGridView2.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView2.Appearance.Empty.Options.UseBackColor = True
        Me.AdvBandedGridView2.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView2.Appearance.Row.Options.UseBackColor = True
        Me.AdvBandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.gridBand8, Me.GridBand5})
        Me.AdvBandedGridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colid2, Me.colCreditDebit1, Me.colBusinessName, Me.BandedGridColumn2, Me.BandedGridColumn1, Me.colBusinessBalance_id, Me.colCreditDebit})
        Me.AdvBandedGridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.AdvBandedGridView2.GridControl = Me.GridControl3
        Me.AdvBandedGridView2.Name = "AdvBandedGridView2"
        Me.AdvBandedGridView2.OptionsBehavior.Editable = False
        Me.AdvBandedGridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AdvBandedGridView2.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView2.OptionsView.ShowBands = False
        Me.AdvBandedGridView2.OptionsView.ShowColumnHeaders = False
        Me.AdvBandedGridView2.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView2.OptionsView.ShowIndicator = False
        Me.AdvBandedGridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView2.RowHeight = 25
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "gridBand1"
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.VisibleIndex = 0
        Me.gridBand1.Width = 10
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "gridBand8"
        Me.gridBand8.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.VisibleIndex = 1
        Me.gridBand8.Width = 40
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn2.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn2.AutoFillDown = True
        StubGlyphOptions1.LetterCount = DevExpress.Utils.Drawing.GlyphTextSymbolCount.One
        StubGlyphOptions1.Type = DevExpress.Utils.Drawing.GlyphBackgroundType.Circle
        Me.BehaviorManager1.SetBehaviors(Me.BandedGridColumn2, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions1, New System.Drawing.Size(32, 32))})
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.FieldName = "Bank Balance_id"
        Me.BandedGridColumn2.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 40
        '
        'GridBand5
        '
        Me.GridBand5.Caption = "GridBand5"
        Me.GridBand5.Columns.Add(Me.colBusinessName)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand5.Columns.Add(Me.colid2)
        Me.GridBand5.Columns.Add(Me.colCreditDebit1)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.VisibleIndex = 2
        Me.GridBand5.Width = 201
        '
        'colBusinessName
        '
        Me.colBusinessName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBusinessName.AppearanceCell.Options.UseFont = True
        Me.colBusinessName.FieldName = "Bank Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.Width = 201
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn1.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.BandedGridColumn1.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn1.AppearanceCell.Options.UseForeColor = True
        Me.BandedGridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.FieldName = "Clossing Balance"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.RowIndex = 1
        Me.BandedGridColumn1.Visible = True
        '
        'colid2
        '
        Me.colid2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid2.AppearanceCell.Options.UseFont = True
        Me.colid2.FieldName = "id"
        Me.colid2.Name = "colid2"
        Me.colid2.RowIndex = 1
        '
        'colCreditDebit1
        '
        Me.colCreditDebit1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCreditDebit1.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colCreditDebit1.AppearanceCell.Options.UseFont = True
        Me.colCreditDebit1.AppearanceCell.Options.UseForeColor = True
        Me.colCreditDebit1.AppearanceCell.Options.UseTextOptions = True
        Me.colCreditDebit1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCreditDebit1.Name = "colCreditDebit1"
        Me.colCreditDebit1.RowIndex = 2
        Me.colCreditDebit1.UnboundExpression = "Iif([Clossing Balance] < 0, Replace([Clossing Balance], '-', '') + ' Debit', [Clo" & _
    "ssing Balance] + ' Credit')"
        Me.colCreditDebit1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colCreditDebit1.Width = 201
        '
        'colBusinessBalance_id
        '
        Me.colBusinessBalance_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBusinessBalance_id.AppearanceCell.Options.UseFont = True
        Me.colBusinessBalance_id.FieldName = "Bank Balance_id"
        Me.colBusinessBalance_id.Name = "colBusinessBalance_id"
        Me.colBusinessBalance_id.Visible = True
        '
        'colCreditDebit
        '
        Me.colCreditDebit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCreditDebit.AppearanceCell.Options.UseFont = True
        Me.colCreditDebit.FieldName = "Clossing Balance"
        Me.colCreditDebit.Name = "colCreditDebit"
        Me.colCreditDebit.Visible = True
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Bank Balance Ledger"
        Me.GridControl1.DataSource = Me.SqlDataSource2
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 10)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(434, 443)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        ColumnExpression5.ColumnName = "note"
        Table3.MetaSerializable = "30|30|125|284"
        Table3.Name = "Bank Balance Ledger"
        ColumnExpression5.Table = Table3
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Closing Balance"
        ColumnExpression6.Table = Table3
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "identy"
        ColumnExpression7.Table = Table3
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Debit"
        ColumnExpression8.Table = Table3
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Credit"
        ColumnExpression9.Table = Table3
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Doc No"
        ColumnExpression10.Table = Table3
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Type"
        ColumnExpression11.Table = Table3
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Date"
        ColumnExpression12.Table = Table3
        Column12.Expression = ColumnExpression12
        SelectQuery2.Columns.Add(Column5)
        SelectQuery2.Columns.Add(Column6)
        SelectQuery2.Columns.Add(Column7)
        SelectQuery2.Columns.Add(Column8)
        SelectQuery2.Columns.Add(Column9)
        SelectQuery2.Columns.Add(Column10)
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.FilterString = "[Bank Balance Ledger.identy] = ?Parameter1"
        SelectQuery2.MetaSerializable = "20|20|100|171"
        SelectQuery2.Name = "Bank Balance Ledger"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        SelectQuery2.Parameters.Add(QueryParameter2)
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "identy"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Table4.MetaSerializable = "185|30|125|170"
        Table4.Name = "Banks"
        Join2.Nested = Table4
        Join2.Parent = Table3
        SelectQuery2.Relations.Add(Join2)
        SelectQuery2.Tables.Add(Table3)
        SelectQuery2.Tables.Add(Table4)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNote, Me.colClosingBalance, Me.colIdenty1, Me.colDate1, Me.colType1, Me.colDocNo, Me.colCredit, Me.colDebit, Me.GridColumn1, Me.newclosing})
        GridFormatRule1.Column = Me.colClosingBalance
        GridFormatRule1.ColumnApplyTo = Me.newclosing
        GridFormatRule1.Name = "Format0"
        FormatConditionIconSet1.CategoryName = "Positive/Negative"
        FormatConditionIconSetIcon1.PredefinedName = "Arrows3_3.png"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {-1, -1, -1, -2147483648})
        FormatConditionIconSetIcon1.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon2.PredefinedName = "Arrows3_2.png"
        FormatConditionIconSetIcon2.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon3.PredefinedName = "Arrows3_1.png"
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Name = "PositiveNegativeArrows"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Number
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule1.Rule = FormatConditionRuleIconSet1
        GridFormatRule2.Column = Me.colDebit
        GridFormatRule2.ColumnApplyTo = Me.colDebit
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleDataBar1.PredefinedName = "Orange"
        GridFormatRule2.Rule = FormatConditionRuleDataBar1
        GridFormatRule3.Column = Me.colCredit
        GridFormatRule3.ColumnApplyTo = Me.colCredit
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleDataBar2.PredefinedName = "Mint"
        GridFormatRule3.Rule = FormatConditionRuleDataBar2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colType1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNote
        '
        Me.colNote.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNote.AppearanceCell.Options.UseFont = True
        Me.colNote.FieldName = "note"
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 5
        '
        'colIdenty1
        '
        Me.colIdenty1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colIdenty1.AppearanceCell.Options.UseFont = True
        Me.colIdenty1.FieldName = "identy"
        Me.colIdenty1.Name = "colIdenty1"
        '
        'colDate1
        '
        Me.colDate1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDate1.AppearanceCell.Options.UseFont = True
        Me.colDate1.FieldName = "Date"
        Me.colDate1.Name = "colDate1"
        Me.colDate1.Visible = True
        Me.colDate1.VisibleIndex = 0
        '
        'colType1
        '
        Me.colType1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colType1.AppearanceCell.Options.UseFont = True
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        Me.colType1.Visible = True
        Me.colType1.VisibleIndex = 0
        '
        'colDocNo
        '
        Me.colDocNo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDocNo.AppearanceCell.Options.UseFont = True
        Me.colDocNo.FieldName = "Doc No"
        Me.colDocNo.Name = "colDocNo"
        Me.colDocNo.Visible = True
        Me.colDocNo.VisibleIndex = 1
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.Caption = "Added"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundExpression = "Iif(([Credit] Is Null) = True, 'Debit', 'Credit')"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'AccordionControl1
        '
        Me.AccordionControl1.AnimationType = DevExpress.XtraBars.Navigation.AnimationType.Simple
        Me.AccordionControl1.Controls.Add(Me.AccordionContentContainer1)
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.OptionsMinimizing.AllowMinimizing = True
        Me.AccordionControl1.OptionsMinimizing.NormalWidth = 260
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Hidden
        Me.AccordionControl1.Size = New System.Drawing.Size(260, 463)
        Me.AccordionControl1.TabIndex = 7
        Me.AccordionControl1.Text = "AccordionControl1"
        '
        'AccordionContentContainer1
        '
        Me.AccordionContentContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionContentContainer1.Appearance.Options.UseBackColor = True
        Me.AccordionContentContainer1.Controls.Add(Me.GridControl3)
        Me.AccordionContentContainer1.Controls.Add(Me.SearchControl1)
        Me.AccordionContentContainer1.Name = "AccordionContentContainer1"
        Me.AccordionContentContainer1.Size = New System.Drawing.Size(260, 402)
        Me.AccordionContentContainer1.TabIndex = 1
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement2})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Bank Balance"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.ContentContainer = Me.AccordionContentContainer1
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement2.Text = "Peoples"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(260, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(0, 10, 5, 10)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ChartControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(703, 463)
        Me.SplitContainerControl1.SplitterPosition = 259
        Me.SplitContainerControl1.TabIndex = 8
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartControl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChartControl1.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.[Default]
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.ChartControl1.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.BottomOutside
        Me.ChartControl1.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(6, 131)
        Me.ChartControl1.Name = "ChartControl1"
        DoughnutSeriesLabel1.Position = DevExpress.XtraCharts.PieSeriesLabelPosition.TwoColumns
        Series1.Label = DoughnutSeriesLabel1
        Series1.Name = "Series 1"
        SeriesPoint1.ColorSerializable = "#F79646"
        SeriesPoint2.ColorSerializable = "#9BBB59"
        Series1.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {SeriesPoint1, SeriesPoint2})
        Series1.View = DoughnutSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        SideBySideBarSeriesView1.Animation = BarSlideAnimation1
        Me.ChartControl1.SeriesTemplate.View = SideBySideBarSeriesView1
        Me.ChartControl1.Size = New System.Drawing.Size(250, 200)
        Me.ChartControl1.TabIndex = 0
        '
        'SharedImageCollection1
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
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        '
        'frmBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Name = "frmBank"
        Me.Size = New System.Drawing.Size(963, 463)
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccordionControl1.ResumeLayout(False)
        Me.AccordionContentContainer1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(DoughnutSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colid2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreditDebit1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClosingBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdenty1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents newclosing As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionContentContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SharedImageCollection1 As DevExpress.Utils.SharedImageCollection
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBusinessBalance_id As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colCreditDebit As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
