<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGSTR_3_B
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
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group2 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGSTR_3_B))
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table7 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group3 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter6 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter8 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join6 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo4 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.db_sale_invoice = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRole = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.db_purchase_Invoice = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureEdit1.Location = New System.Drawing.Point(0, 0)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(374, 173)
        Me.PictureEdit1.TabIndex = 0
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 27)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AllowAnimationOnValueChanged = DevExpress.Utils.DefaultBoolean.[True]
        Me.ProgressBarControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarControl1.Properties.FlowAnimationEnabled = True
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.ShowProgressInTaskBar = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(349, 18)
        Me.ProgressBarControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Processing..."
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Image = My.Resources.Resources.icon
        Me.SimpleButton1.Location = New System.Drawing.Point(271, 51)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 29)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Wait..."
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(-1, 178)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(393, 9)
        Me.SeparatorControl1.TabIndex = 4
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 184)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(374, 88)
        Me.PanelControl1.TabIndex = 5
        '
        'db_sale_invoice
        '
        Me.db_sale_invoice.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.db_sale_invoice.Name = "db_sale_invoice"
        Column1.Alias = "Total Taxable"
        ColumnExpression1.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression1.ColumnName = "Total Taxable"
        Table1.MetaSerializable = "30|30|125|550"
        Table1.Name = "Sale Invoice"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Column2.Alias = "Total IGST"
        ColumnExpression2.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression2.ColumnName = "Total IGST"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        Column3.Alias = "Total SGST"
        ColumnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression3.ColumnName = "Total SGST"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        Column4.Alias = "Total CGST"
        ColumnExpression4.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression4.ColumnName = "Total CGST"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        Column5.Alias = "Total Cess"
        ColumnExpression5.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression5.ColumnName = "Total CESS"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Role"
        Table2.MetaSerializable = "495|30|125|379"
        Table2.Name = "Business"
        ColumnExpression6.Table = Table2
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "State"
        ColumnExpression7.Table = Table2
        Column7.Expression = ColumnExpression7
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.FilterString = "StartsWith([Sale Invoice.Month], ?month) And [Sale Invoice.Year] = ?year And [Sal" & _
            "e Invoice.Company Code] = ?ccode"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression8.ColumnName = "State"
        ColumnExpression8.Table = Table2
        Group1.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Role"
        ColumnExpression9.Table = Table2
        Group2.Expression = ColumnExpression9
        SelectQuery1.Groups.Add(Group1)
        SelectQuery1.Groups.Add(Group2)
        SelectQuery1.MetaSerializable = "20|20|100|154"
        SelectQuery1.Name = "Sale Invoice"
        QueryParameter1.Name = "ccode"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "1036"
        QueryParameter2.Name = "month"
        QueryParameter2.Type = GetType(String)
        QueryParameter2.ValueInfo = "November"
        QueryParameter3.Name = "year"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "2017"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter2)
        SelectQuery1.Parameters.Add(QueryParameter3)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "Company Code"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Table3.MetaSerializable = "185|30|125|588"
        Table3.Name = "Company"
        Join1.Nested = Table3
        Join1.Parent = Table1
        Join1.Type = DevExpress.Xpo.DB.JoinType.LeftOuterJoin
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Business Name"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table2
        Join2.Parent = Table1
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuterJoin
        RelationColumnInfo3.NestedKeyColumn = "id"
        RelationColumnInfo3.ParentKeyColumn = "State"
        Join3.KeyColumns.Add(RelationColumnInfo3)
        Table4.MetaSerializable = "650|30|125|94"
        Table4.Name = "State"
        Join3.Nested = Table4
        Join3.Parent = Table2
        Join3.Type = DevExpress.Xpo.DB.JoinType.LeftOuterJoin
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Relations.Add(Join3)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table3)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table4)
        Me.db_sale_invoice.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.db_sale_invoice.ResultSchemaSerializable = resources.GetString("db_sale_invoice.ResultSchemaSerializable")
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Sale Invoice"
        Me.GridControl1.DataSource = Me.db_sale_invoice
        Me.GridControl1.Location = New System.Drawing.Point(3, 7)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(398, 169)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTotalTaxable, Me.colTotalIGST, Me.colTotalSGST, Me.colTotalCGST, Me.colTotalCess, Me.colRole, Me.colBusinessName, Me.colState})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 0
        '
        'colTotalIGST
        '
        Me.colTotalIGST.FieldName = "Total IGST"
        Me.colTotalIGST.Name = "colTotalIGST"
        Me.colTotalIGST.Visible = True
        Me.colTotalIGST.VisibleIndex = 1
        '
        'colTotalSGST
        '
        Me.colTotalSGST.FieldName = "Total SGST"
        Me.colTotalSGST.Name = "colTotalSGST"
        Me.colTotalSGST.Visible = True
        Me.colTotalSGST.VisibleIndex = 2
        '
        'colTotalCGST
        '
        Me.colTotalCGST.FieldName = "Total CGST"
        Me.colTotalCGST.Name = "colTotalCGST"
        Me.colTotalCGST.Visible = True
        Me.colTotalCGST.VisibleIndex = 3
        '
        'colTotalCess
        '
        Me.colTotalCess.FieldName = "Total Cess"
        Me.colTotalCess.Name = "colTotalCess"
        Me.colTotalCess.Visible = True
        Me.colTotalCess.VisibleIndex = 4
        '
        'colRole
        '
        Me.colRole.FieldName = "Role"
        Me.colRole.Name = "colRole"
        Me.colRole.Visible = True
        Me.colRole.VisibleIndex = 5
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 6
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 7
        '
        'db_purchase_Invoice
        '
        Me.db_purchase_Invoice.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.db_purchase_Invoice.Name = "db_purchase_Invoice"
        ColumnExpression12.ColumnName = "Role"
        Table6.MetaSerializable = "185|30|125|379"
        Table6.Name = "Business"
        ColumnExpression12.Table = Table6
        Column12.Expression = ColumnExpression12
        Column13.Alias = "Total IGST"
        ColumnExpression13.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression13.ColumnName = "Total IGST"
        Table7.MetaSerializable = "30|30|125|455"
        Table7.Name = "Purchase Invoice"
        ColumnExpression13.Table = Table7
        Column13.Expression = ColumnExpression13
        Column14.Alias = "Total SGST"
        ColumnExpression14.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression14.ColumnName = "Total SGST"
        ColumnExpression14.Table = Table7
        Column14.Expression = ColumnExpression14
        Column15.Alias = "Total CGST"
        ColumnExpression15.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression15.ColumnName = "Total CGST"
        ColumnExpression15.Table = Table7
        Column15.Expression = ColumnExpression15
        Column16.Alias = "Total CESS"
        ColumnExpression16.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression16.ColumnName = "Total CESS"
        ColumnExpression16.Table = Table7
        Column16.Expression = ColumnExpression16
        Column17.Alias = "Total Taxable"
        ColumnExpression17.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression17.ColumnName = "Total Taxable"
        ColumnExpression17.Table = Table7
        Column17.Expression = ColumnExpression17
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.Columns.Add(Column13)
        SelectQuery2.Columns.Add(Column14)
        SelectQuery2.Columns.Add(Column15)
        SelectQuery2.Columns.Add(Column16)
        SelectQuery2.Columns.Add(Column17)
        SelectQuery2.FilterString = "[Purchase Invoice.Company Code] = ?Parameter1 And [Purchase Invoice.Year] = ?Par" & _
            "ameter2 And StartsWith([Purchase Invoice.Month], ?Parameter3)"
        SelectQuery2.GroupFilterString = ""
        ColumnExpression18.ColumnName = "Role"
        ColumnExpression18.Table = Table6
        Group3.Expression = ColumnExpression18
        SelectQuery2.Groups.Add(Group3)
        SelectQuery2.Name = "Purchase Invoice"
        QueryParameter6.Name = "Parameter1"
        QueryParameter6.Type = GetType(Integer)
        QueryParameter6.ValueInfo = "0"
        QueryParameter7.Name = "Parameter2"
        QueryParameter7.Type = GetType(Integer)
        QueryParameter7.ValueInfo = "0"
        QueryParameter8.Name = "Parameter3"
        QueryParameter8.Type = GetType(String)
        SelectQuery2.Parameters.Add(QueryParameter6)
        SelectQuery2.Parameters.Add(QueryParameter7)
        SelectQuery2.Parameters.Add(QueryParameter8)
        RelationColumnInfo4.NestedKeyColumn = "id"
        RelationColumnInfo4.ParentKeyColumn = "Vendor Name"
        Join6.KeyColumns.Add(RelationColumnInfo4)
        Join6.Nested = Table6
        Join6.Parent = Table7
        Join6.Type = DevExpress.Xpo.DB.JoinType.LeftOuterJoin
        SelectQuery2.Relations.Add(Join6)
        SelectQuery2.Tables.Add(Table7)
        SelectQuery2.Tables.Add(Table6)
        Me.db_purchase_Invoice.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.db_purchase_Invoice.ResultSchemaSerializable = resources.GetString("db_purchase_Invoice.ResultSchemaSerializable")
        '
        'frmGSTR_3_B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 272)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGSTR_3_B"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents db_sale_invoice As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents db_purchase_Invoice As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colTotalTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalCess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRole As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
End Class
