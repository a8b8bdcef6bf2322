<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMonthly_Report_xox
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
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
        Dim CustomExpression1 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMonthly_Report_xox))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim BarSlideAnimation1 As DevExpress.XtraCharts.BarSlideAnimation = New DevExpress.XtraCharts.BarSlideAnimation()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group2 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel2 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim SideBySideBarSeriesView2 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim BarWidenAnimation1 As DevExpress.XtraCharts.BarWidenAnimation = New DevExpress.XtraCharts.BarWidenAnimation()
        Me.colTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.saleInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.saleinvoicesource = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTotalSale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMonths = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblDiffernet = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.purchaseInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.purchaseinvoicesource = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTotalPurchase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxable1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMonths1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrand1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChartControl2 = New DevExpress.XtraCharts.ChartControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.OfficeNavigationBar1 = New DevExpress.XtraBars.Navigation.OfficeNavigationBar()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem3 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem4 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem5 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem7 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem8 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem9 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem10 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem11 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem12 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem13 = New DevExpress.XtraNavBar.NavBarItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colTax
        '
        Me.colTax.DisplayFormat.FormatString = "{0:n2}"
        Me.colTax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTax.FieldName = "Tax"
        Me.colTax.Name = "colTax"
        Me.colTax.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Tax", "{0:n2}")})
        Me.colTax.Visible = True
        Me.colTax.VisibleIndex = 4
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.saleInvoiceBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(10, 34)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(451, 232)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'saleInvoiceBindingSource
        '
        Me.saleInvoiceBindingSource.DataMember = "Sale Invoice"
        Me.saleInvoiceBindingSource.DataSource = Me.saleinvoicesource
        '
        'saleinvoicesource
        '
        Me.saleinvoicesource.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.saleinvoicesource.Name = "saleinvoicesource"
        Column1.Alias = "Total Sale"
        ColumnExpression1.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Count
        ColumnExpression1.ColumnName = "id"
        Table1.MetaSerializable = "185|30|125|550"
        Table1.Name = "Sale Invoice"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Column2.Alias = "Discount"
        ColumnExpression2.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression2.ColumnName = "Total Discount"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        Column3.Alias = "Taxable"
        ColumnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression3.ColumnName = "Total Taxable"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        Column4.Alias = "Tax"
        ColumnExpression4.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression4.ColumnName = "Total Tax"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        Column5.Alias = "IGST"
        ColumnExpression5.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression5.ColumnName = "Total IGST"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        Column6.Alias = "SGST"
        ColumnExpression6.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression6.ColumnName = "Total SGST"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        Column7.Alias = "CGST"
        ColumnExpression7.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression7.ColumnName = "Total CGST"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        Column8.Alias = "CESS"
        ColumnExpression8.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression8.ColumnName = "Total CESS"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        Column9.Alias = "Grand"
        CustomExpression1.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        CustomExpression1.Expression = "[Sale Invoice.Grand Total]"
        Column9.Expression = CustomExpression1
        Column10.Alias = "Months"
        ColumnExpression9.ColumnName = "Month"
        ColumnExpression9.Table = Table1
        Column10.Expression = ColumnExpression9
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
        SelectQuery1.FilterString = "[Company.id] = ?Parameter1 And [Sale Invoice.Year] = ?Parameter2"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression10.ColumnName = "Month"
        ColumnExpression10.Table = Table1
        Group1.Expression = ColumnExpression10
        SelectQuery1.Groups.Add(Group1)
        SelectQuery1.Name = "Sale Invoice"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "1028"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter2)
        RelationColumnInfo1.NestedKeyColumn = "Company Code"
        RelationColumnInfo1.ParentKeyColumn = "id"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Table2.MetaSerializable = "30|30|125|550"
        Table2.Name = "Company"
        Join1.Parent = Table2
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        Me.saleinvoicesource.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.saleinvoicesource.ResultSchemaSerializable = resources.GetString("saleinvoicesource.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTotalSale, Me.colDiscount, Me.colTaxable, Me.colTax, Me.colIGST, Me.colSGST, Me.colCGST, Me.colCESS, Me.colGrand, Me.colMonths})
        GridFormatRule1.Column = Me.colTax
        GridFormatRule1.ColumnApplyTo = Me.colTax
        GridFormatRule1.Name = "Format0"
        FormatConditionIconSet1.CategoryName = "Ratings"
        FormatConditionIconSetIcon1.PredefinedName = "Stars3_1.png"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {67, 0, 0, 0})
        FormatConditionIconSetIcon1.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon2.PredefinedName = "Stars3_2.png"
        FormatConditionIconSetIcon2.Value = New Decimal(New Integer() {33, 0, 0, 0})
        FormatConditionIconSetIcon2.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon3.PredefinedName = "Stars3_3.png"
        FormatConditionIconSetIcon3.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Name = "Stars3"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Percent
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule1.Rule = FormatConditionRuleIconSet1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colTotalSale
        '
        Me.colTotalSale.DisplayFormat.FormatString = "{0:n2}"
        Me.colTotalSale.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalSale.FieldName = "Total Sale"
        Me.colTotalSale.Name = "colTotalSale"
        Me.colTotalSale.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Sale", "{0:n2}")})
        Me.colTotalSale.Visible = True
        Me.colTotalSale.VisibleIndex = 1
        '
        'colDiscount
        '
        Me.colDiscount.DisplayFormat.FormatString = "{0:n2}"
        Me.colDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Discount", "{0:n2}")})
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 3
        '
        'colTaxable
        '
        Me.colTaxable.DisplayFormat.FormatString = "{0:n2}"
        Me.colTaxable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTaxable.FieldName = "Taxable"
        Me.colTaxable.Name = "colTaxable"
        Me.colTaxable.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Taxable", "{0:n2}")})
        Me.colTaxable.Visible = True
        Me.colTaxable.VisibleIndex = 2
        '
        'colIGST
        '
        Me.colIGST.DisplayFormat.FormatString = "{0:n2}"
        Me.colIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        Me.colIGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST", "{0:n2}")})
        Me.colIGST.Visible = True
        Me.colIGST.VisibleIndex = 5
        '
        'colSGST
        '
        Me.colSGST.DisplayFormat.FormatString = "{0:n2}"
        Me.colSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        Me.colSGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST", "{0:n2}")})
        Me.colSGST.Visible = True
        Me.colSGST.VisibleIndex = 6
        '
        'colCGST
        '
        Me.colCGST.DisplayFormat.FormatString = "{0:n2}"
        Me.colCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        Me.colCGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST", "{0:n2}")})
        Me.colCGST.Visible = True
        Me.colCGST.VisibleIndex = 7
        '
        'colCESS
        '
        Me.colCESS.DisplayFormat.FormatString = "{0:n2}"
        Me.colCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        Me.colCESS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS", "{0:n2}")})
        Me.colCESS.Visible = True
        Me.colCESS.VisibleIndex = 8
        '
        'colGrand
        '
        Me.colGrand.DisplayFormat.FormatString = "{0:n2}"
        Me.colGrand.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGrand.FieldName = "Grand"
        Me.colGrand.Name = "colGrand"
        Me.colGrand.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Grand", "{0:n2}")})
        Me.colGrand.Visible = True
        Me.colGrand.VisibleIndex = 9
        '
        'colMonths
        '
        Me.colMonths.FieldName = "Months"
        Me.colMonths.Name = "colMonths"
        Me.colMonths.Visible = True
        Me.colMonths.VisibleIndex = 0
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(125, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.lblDiffernet)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ChartControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(10, 10, 10, 5)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ChartControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel2.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(817, 503)
        Me.SplitContainerControl1.SplitterPosition = 271
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'lblDiffernet
        '
        Me.lblDiffernet.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiffernet.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDiffernet.Appearance.Options.UseFont = True
        Me.lblDiffernet.Appearance.Options.UseForeColor = True
        Me.lblDiffernet.Location = New System.Drawing.Point(207, 9)
        Me.lblDiffernet.Name = "lblDiffernet"
        Me.lblDiffernet.Size = New System.Drawing.Size(35, 18)
        Me.lblDiffernet.TabIndex = 3
        Me.lblDiffernet.Text = "0.00"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(129, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Differnet "
        '
        'ChartControl1
        '
        Me.ChartControl1.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartControl1.BackColor = System.Drawing.Color.Transparent
        Me.ChartControl1.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.Location = New System.Drawing.Point(461, 34)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.PaletteName = "Black and White"
        PieSeriesLabel1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        PieSeriesLabel1.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Gradient
        PieSeriesLabel1.Position = DevExpress.XtraCharts.PieSeriesLabelPosition.Inside
        PieSeriesLabel1.TextPattern = "{A} : {V}"
        Series2.Label = PieSeriesLabel1
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.LegendName = "Default Legend"
        Series2.Name = "Series 1"
        Series2.View = PieSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.ChartControl1.SeriesTemplate.LegendName = "Default Legend"
        SideBySideBarSeriesView1.Animation = BarSlideAnimation1
        Me.ChartControl1.SeriesTemplate.View = SideBySideBarSeriesView1
        Me.ChartControl1.Size = New System.Drawing.Size(346, 232)
        Me.ChartControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 5)
        Me.LabelControl1.Size = New System.Drawing.Size(45, 24)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Sale"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.purchaseInvoiceBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(10, 29)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(451, 188)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'purchaseInvoiceBindingSource
        '
        Me.purchaseInvoiceBindingSource.DataMember = "Purchase Invoice"
        Me.purchaseInvoiceBindingSource.DataSource = Me.purchaseinvoicesource
        '
        'purchaseinvoicesource
        '
        Me.purchaseinvoicesource.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.purchaseinvoicesource.Name = "purchaseinvoicesource"
        Column11.Alias = "Total Purchase"
        ColumnExpression11.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Count
        ColumnExpression11.ColumnName = "id"
        Table3.MetaSerializable = "30|30|125|455"
        Table3.Name = "Purchase Invoice"
        ColumnExpression11.Table = Table3
        Column11.Expression = ColumnExpression11
        Column12.Alias = "Discount"
        ColumnExpression12.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression12.ColumnName = "Total Discount"
        ColumnExpression12.Table = Table3
        Column12.Expression = ColumnExpression12
        Column13.Alias = "Taxable"
        ColumnExpression13.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression13.ColumnName = "Total Taxable"
        ColumnExpression13.Table = Table3
        Column13.Expression = ColumnExpression13
        Column14.Alias = "Tax"
        ColumnExpression14.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression14.ColumnName = "Total Tax"
        ColumnExpression14.Table = Table3
        Column14.Expression = ColumnExpression14
        Column15.Alias = "IGST"
        ColumnExpression15.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression15.ColumnName = "Total IGST"
        ColumnExpression15.Table = Table3
        Column15.Expression = ColumnExpression15
        Column16.Alias = "SGST"
        ColumnExpression16.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression16.ColumnName = "Total SGST"
        ColumnExpression16.Table = Table3
        Column16.Expression = ColumnExpression16
        Column17.Alias = "CGST"
        ColumnExpression17.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression17.ColumnName = "Total CGST"
        ColumnExpression17.Table = Table3
        Column17.Expression = ColumnExpression17
        Column18.Alias = "CESS"
        ColumnExpression18.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression18.ColumnName = "Total CESS"
        ColumnExpression18.Table = Table3
        Column18.Expression = ColumnExpression18
        Column19.Alias = "Months"
        ColumnExpression19.ColumnName = "Month"
        ColumnExpression19.Table = Table3
        Column19.Expression = ColumnExpression19
        Column20.Alias = "Grand"
        ColumnExpression20.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression20.ColumnName = "Grand Total"
        ColumnExpression20.Table = Table3
        Column20.Expression = ColumnExpression20
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.Columns.Add(Column13)
        SelectQuery2.Columns.Add(Column14)
        SelectQuery2.Columns.Add(Column15)
        SelectQuery2.Columns.Add(Column16)
        SelectQuery2.Columns.Add(Column17)
        SelectQuery2.Columns.Add(Column18)
        SelectQuery2.Columns.Add(Column19)
        SelectQuery2.Columns.Add(Column20)
        SelectQuery2.FilterString = "[Purchase Invoice.Company Code] = ?Parameter1 And [Purchase Invoice.Year] = ?Par" &
    "ameter2"
        SelectQuery2.GroupFilterString = ""
        ColumnExpression21.ColumnName = "Month"
        ColumnExpression21.Table = Table3
        Group2.Expression = ColumnExpression21
        SelectQuery2.Groups.Add(Group2)
        SelectQuery2.Name = "Purchase Invoice"
        QueryParameter3.Name = "Parameter1"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "0"
        QueryParameter4.Name = "Parameter2"
        QueryParameter4.Type = GetType(Integer)
        QueryParameter4.ValueInfo = "0"
        SelectQuery2.Parameters.Add(QueryParameter3)
        SelectQuery2.Parameters.Add(QueryParameter4)
        SelectQuery2.Tables.Add(Table3)
        Me.purchaseinvoicesource.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.purchaseinvoicesource.ResultSchemaSerializable = resources.GetString("purchaseinvoicesource.ResultSchemaSerializable")
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTotalPurchase, Me.colDiscount1, Me.colTaxable1, Me.colTax1, Me.colIGST1, Me.colSGST1, Me.colCGST1, Me.colCESS1, Me.colMonths1, Me.colGrand1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'colTotalPurchase
        '
        Me.colTotalPurchase.DisplayFormat.FormatString = "{0:n2}"
        Me.colTotalPurchase.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalPurchase.FieldName = "Total Purchase"
        Me.colTotalPurchase.Name = "colTotalPurchase"
        Me.colTotalPurchase.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Purchase", "{0:n2}")})
        Me.colTotalPurchase.Visible = True
        Me.colTotalPurchase.VisibleIndex = 1
        '
        'colDiscount1
        '
        Me.colDiscount1.DisplayFormat.FormatString = "{0:n2}"
        Me.colDiscount1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscount1.FieldName = "Discount"
        Me.colDiscount1.Name = "colDiscount1"
        Me.colDiscount1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Discount", "{0:n2}")})
        Me.colDiscount1.Visible = True
        Me.colDiscount1.VisibleIndex = 3
        '
        'colTaxable1
        '
        Me.colTaxable1.DisplayFormat.FormatString = "{0:n2}"
        Me.colTaxable1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTaxable1.FieldName = "Taxable"
        Me.colTaxable1.Name = "colTaxable1"
        Me.colTaxable1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Taxable", "{0:n2}")})
        Me.colTaxable1.Visible = True
        Me.colTaxable1.VisibleIndex = 2
        '
        'colTax1
        '
        Me.colTax1.DisplayFormat.FormatString = "{0:n2}"
        Me.colTax1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTax1.FieldName = "Tax"
        Me.colTax1.Name = "colTax1"
        Me.colTax1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Tax", "{0:n2}")})
        Me.colTax1.Visible = True
        Me.colTax1.VisibleIndex = 4
        '
        'colIGST1
        '
        Me.colIGST1.DisplayFormat.FormatString = "{0:n2}"
        Me.colIGST1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGST1.FieldName = "IGST"
        Me.colIGST1.Name = "colIGST1"
        Me.colIGST1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST", "{0:n2}")})
        Me.colIGST1.Visible = True
        Me.colIGST1.VisibleIndex = 5
        '
        'colSGST1
        '
        Me.colSGST1.DisplayFormat.FormatString = "{0:n2}"
        Me.colSGST1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGST1.FieldName = "SGST"
        Me.colSGST1.Name = "colSGST1"
        Me.colSGST1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST", "{0:n2}")})
        Me.colSGST1.Visible = True
        Me.colSGST1.VisibleIndex = 6
        '
        'colCGST1
        '
        Me.colCGST1.DisplayFormat.FormatString = "{0:n2}"
        Me.colCGST1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGST1.FieldName = "CGST"
        Me.colCGST1.Name = "colCGST1"
        Me.colCGST1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST", "{0:n2}")})
        Me.colCGST1.Visible = True
        Me.colCGST1.VisibleIndex = 7
        '
        'colCESS1
        '
        Me.colCESS1.DisplayFormat.FormatString = "{0:n2}"
        Me.colCESS1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESS1.FieldName = "CESS"
        Me.colCESS1.Name = "colCESS1"
        Me.colCESS1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS", "{0:n2}")})
        Me.colCESS1.Visible = True
        Me.colCESS1.VisibleIndex = 8
        '
        'colMonths1
        '
        Me.colMonths1.FieldName = "Months"
        Me.colMonths1.Name = "colMonths1"
        Me.colMonths1.Visible = True
        Me.colMonths1.VisibleIndex = 0
        '
        'colGrand1
        '
        Me.colGrand1.DisplayFormat.FormatString = "{0:n2}"
        Me.colGrand1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGrand1.FieldName = "Grand"
        Me.colGrand1.Name = "colGrand1"
        Me.colGrand1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Grand", "{0:n2}")})
        Me.colGrand1.Visible = True
        Me.colGrand1.VisibleIndex = 9
        '
        'ChartControl2
        '
        Me.ChartControl2.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartControl2.BackColor = System.Drawing.Color.Transparent
        Me.ChartControl2.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl2.DataBindings = Nothing
        Me.ChartControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChartControl2.Legend.Name = "Default Legend"
        Me.ChartControl2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl2.Location = New System.Drawing.Point(461, 29)
        Me.ChartControl2.Name = "ChartControl2"
        Me.ChartControl2.PaletteName = "Black and White"
        PieSeriesLabel2.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        PieSeriesLabel2.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Empty
        PieSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        PieSeriesLabel2.Position = DevExpress.XtraCharts.PieSeriesLabelPosition.Inside
        PieSeriesLabel2.TextPattern = "{V:n2}"
        Series1.Label = PieSeriesLabel2
        Series1.Name = "Series 1"
        Series1.View = PieSeriesView2
        Me.ChartControl2.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        SideBySideBarSeriesView2.Animation = BarWidenAnimation1
        Me.ChartControl2.SeriesTemplate.View = SideBySideBarSeriesView2
        Me.ChartControl2.Size = New System.Drawing.Size(346, 188)
        Me.ChartControl2.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Location = New System.Drawing.Point(10, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 5, 5)
        Me.LabelControl3.Size = New System.Drawing.Size(84, 24)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Purchase"
        '
        'OfficeNavigationBar1
        '
        Me.OfficeNavigationBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OfficeNavigationBar1.Items.AddRange(New DevExpress.XtraBars.Navigation.NavigationBarItem() {Me.NavigationBarItem1, Me.NavigationBarItem2, Me.NavigationBarItem3, Me.NavigationBarItem4, Me.NavigationBarItem5})
        Me.OfficeNavigationBar1.Location = New System.Drawing.Point(0, 503)
        Me.OfficeNavigationBar1.Name = "OfficeNavigationBar1"
        Me.OfficeNavigationBar1.SelectedItem = Me.NavigationBarItem3
        Me.OfficeNavigationBar1.Size = New System.Drawing.Size(942, 45)
        Me.OfficeNavigationBar1.TabIndex = 2
        Me.OfficeNavigationBar1.Text = "OfficeNavigationBar1"
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "2017"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "2018"
        '
        'NavigationBarItem3
        '
        Me.NavigationBarItem3.Name = "NavigationBarItem3"
        Me.NavigationBarItem3.Text = "2019"
        '
        'NavigationBarItem4
        '
        Me.NavigationBarItem4.Name = "NavigationBarItem4"
        Me.NavigationBarItem4.Text = "2020"
        '
        'NavigationBarItem5
        '
        Me.NavigationBarItem5.Name = "NavigationBarItem5"
        Me.NavigationBarItem5.Text = "2021"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3, Me.NavBarItem4, Me.NavBarItem5, Me.NavBarItem6, Me.NavBarItem7, Me.NavBarItem8, Me.NavBarItem9, Me.NavBarItem10, Me.NavBarItem11, Me.NavBarItem12, Me.NavBarItem13})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.ExplorerBar
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 503)
        Me.NavBarControl1.TabIndex = 3
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarGroup1.Appearance.Options.UseFont = True
        Me.NavBarGroup1.AppearanceBackground.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarGroup1.AppearanceBackground.Options.UseFont = True
        Me.NavBarGroup1.AppearanceHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarGroup1.AppearanceHotTracked.Options.UseFont = True
        Me.NavBarGroup1.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarGroup1.AppearancePressed.Options.UseFont = True
        Me.NavBarGroup1.Caption = "Months"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem7), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem8), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem9), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem13)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem1.Appearance.Options.UseFont = True
        Me.NavBarItem1.Caption = "January"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem2.Appearance.Options.UseFont = True
        Me.NavBarItem2.Caption = "February"
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem3.Appearance.Options.UseFont = True
        Me.NavBarItem3.Caption = "March"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem4.Appearance.Options.UseFont = True
        Me.NavBarItem4.Caption = "April"
        Me.NavBarItem4.Name = "NavBarItem4"
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem5.Appearance.Options.UseFont = True
        Me.NavBarItem5.Caption = "May"
        Me.NavBarItem5.Name = "NavBarItem5"
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem6.Appearance.Options.UseFont = True
        Me.NavBarItem6.Caption = "June"
        Me.NavBarItem6.Name = "NavBarItem6"
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem7.Appearance.Options.UseFont = True
        Me.NavBarItem7.Caption = "July"
        Me.NavBarItem7.Name = "NavBarItem7"
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem8.Appearance.Options.UseFont = True
        Me.NavBarItem8.Caption = "August"
        Me.NavBarItem8.Name = "NavBarItem8"
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem9.Appearance.Options.UseFont = True
        Me.NavBarItem9.Caption = "September"
        Me.NavBarItem9.Name = "NavBarItem9"
        '
        'NavBarItem10
        '
        Me.NavBarItem10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem10.Appearance.Options.UseFont = True
        Me.NavBarItem10.Caption = "October"
        Me.NavBarItem10.Name = "NavBarItem10"
        '
        'NavBarItem11
        '
        Me.NavBarItem11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem11.Appearance.Options.UseFont = True
        Me.NavBarItem11.Caption = "November"
        Me.NavBarItem11.Name = "NavBarItem11"
        '
        'NavBarItem12
        '
        Me.NavBarItem12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem12.Appearance.Options.UseFont = True
        Me.NavBarItem12.Caption = "December"
        Me.NavBarItem12.Name = "NavBarItem12"
        '
        'NavBarItem13
        '
        Me.NavBarItem13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavBarItem13.Appearance.Options.UseFont = True
        Me.NavBarItem13.Caption = "All"
        Me.NavBarItem13.Name = "NavBarItem13"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "AutoSummarize.png")
        Me.ImageCollection1.Images.SetKeyName(1, "CrossReferenceInsert.png")
        Me.ImageCollection1.Images.SetKeyName(2, "ExportExcel.png")
        Me.ImageCollection1.Images.SetKeyName(3, "FormExportToExcel.png")
        Me.ImageCollection1.Images.SetKeyName(4, "SubformMenu.png")
        '
        'frmMonthly_Report_xox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Controls.Add(Me.OfficeNavigationBar1)
        Me.Name = "frmMonthly_Report_xox"
        Me.Size = New System.Drawing.Size(942, 548)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.saleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents saleinvoicesource As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents saleInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTotalSale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMonths As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OfficeNavigationBar1 As DevExpress.XtraBars.Navigation.OfficeNavigationBar
    Friend WithEvents NavigationBarItem1 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem2 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavigationBarItem3 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents purchaseinvoicesource As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ChartControl2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents purchaseInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTotalPurchase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscount1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxable1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTax1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCESS1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMonths1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrand1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents NavBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem12 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiffernet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavigationBarItem4 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem5 As DevExpress.XtraBars.Navigation.NavigationBarItem
End Class
