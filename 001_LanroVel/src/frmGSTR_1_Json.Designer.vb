<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGSTR_1_Json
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
        Dim selectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim columnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim group2 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim columnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim group3 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim columnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim relationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGSTR_1_Json))
        Dim selectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim customExpression1 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim customExpression2 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim group4 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim columnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim group5 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim customExpression3 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim group6 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim customExpression4 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim queryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter6 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim relationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim relationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim join4 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim relationColumnInfo4 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DB_GroupBy_GSTTin = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_Quantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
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
        Me.PictureEdit1.Location = New System.Drawing.Point(3, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(375, 173)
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
        Me.SimpleButton1.Image = My.Resources.Resources.icon1
        Me.SimpleButton1.Location = New System.Drawing.Point(275, 53)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(85, 27)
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
        Me.PanelControl1.Location = New System.Drawing.Point(-1, 184)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(393, 100)
        Me.PanelControl1.TabIndex = 5
        '
        'DB_GroupBy_GSTTin
        '
        Me.DB_GroupBy_GSTTin.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.DB_GroupBy_GSTTin.Name = "DB_GroupBy_GSTTin"
        columnExpression1.ColumnName = "HSN/SAC"
        table1.MetaSerializable = "195|30|195|474"
        table1.Name = "Sale Invoice Item List"
        columnExpression1.Table = table1
        column1.Expression = columnExpression1
        columnExpression2.ColumnName = "Type"
        columnExpression2.Table = table1
        column2.Expression = columnExpression2
        column3.[Alias] = "Sum_Quantity"
        columnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression3.ColumnName = "Quantity"
        columnExpression3.Table = table1
        column3.Expression = columnExpression3
        column4.[Alias] = "Sum_Total Amt."
        columnExpression4.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression4.ColumnName = "Total Amt."
        columnExpression4.Table = table1
        column4.Expression = columnExpression4
        column5.[Alias] = "Sum_Taxable Values"
        columnExpression5.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression5.ColumnName = "Taxable Values"
        columnExpression5.Table = table1
        column5.Expression = columnExpression5
        column6.[Alias] = "Sum_SGST Amt."
        columnExpression6.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression6.ColumnName = "SGST Amt."
        columnExpression6.Table = table1
        column6.Expression = columnExpression6
        column7.[Alias] = "Sum_CGST Amt."
        columnExpression7.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression7.ColumnName = "CGST Amt."
        columnExpression7.Table = table1
        column7.Expression = columnExpression7
        column8.[Alias] = "Sum_IGST Amt."
        columnExpression8.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression8.ColumnName = "IGST Amt."
        columnExpression8.Table = table1
        column8.Expression = columnExpression8
        column9.[Alias] = "Sum_CESS Amt."
        columnExpression9.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression9.ColumnName = "CESS Amt."
        columnExpression9.Table = table1
        column9.Expression = columnExpression9
        columnExpression10.ColumnName = "Description"
        columnExpression10.Table = table1
        column10.Expression = columnExpression10
        selectQuery1.Columns.Add(column1)
        selectQuery1.Columns.Add(column2)
        selectQuery1.Columns.Add(column3)
        selectQuery1.Columns.Add(column4)
        selectQuery1.Columns.Add(column5)
        selectQuery1.Columns.Add(column6)
        selectQuery1.Columns.Add(column7)
        selectQuery1.Columns.Add(column8)
        selectQuery1.Columns.Add(column9)
        selectQuery1.Columns.Add(column10)
        selectQuery1.FilterString = "StartsWith([Sale Invoice.Month], ?month) And [Sale Invoice.Year] = ?year And [Sale Invoice.Company Code] = ?ccode"
        selectQuery1.GroupFilterString = ""
        columnExpression11.ColumnName = "HSN/SAC"
        columnExpression11.Table = table1
        group1.Expression = columnExpression11
        columnExpression12.ColumnName = "Type"
        columnExpression12.Table = table1
        group2.Expression = columnExpression12
        columnExpression13.ColumnName = "Description"
        columnExpression13.Table = table1
        group3.Expression = columnExpression13
        selectQuery1.Groups.Add(group1)
        selectQuery1.Groups.Add(group2)
        selectQuery1.Groups.Add(group3)
        selectQuery1.MetaSerializable = "20|20|100|154"
        selectQuery1.Name = "Sale Invoice"
        queryParameter1.Name = "ccode"
        queryParameter1.Type = GetType(Integer)
        queryParameter1.ValueInfo = "1036"
        queryParameter2.Name = "month"
        queryParameter2.Type = GetType(String)
        queryParameter2.ValueInfo = "November"
        queryParameter3.Name = "year"
        queryParameter3.Type = GetType(Integer)
        queryParameter3.ValueInfo = "2017"
        selectQuery1.Parameters.Add(queryParameter1)
        selectQuery1.Parameters.Add(queryParameter2)
        selectQuery1.Parameters.Add(queryParameter3)
        relationColumnInfo1.NestedKeyColumn = "Invoice Code"
        relationColumnInfo1.ParentKeyColumn = "id"
        join1.KeyColumns.Add(relationColumnInfo1)
        join1.Nested = table1
        table2.MetaSerializable = "40|20|125|550"
        table2.Name = "Sale Invoice"
        join1.Parent = table2
        selectQuery1.Relations.Add(join1)
        selectQuery1.Tables.Add(table2)
        selectQuery1.Tables.Add(table1)
        Me.DB_GroupBy_GSTTin.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery1})
        Me.DB_GroupBy_GSTTin.ResultSchemaSerializable = resources.GetString("DB_GroupBy_GSTTin.ResultSchemaSerializable")
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Sale Invoice"
        Me.GridControl1.DataSource = Me.DB_GroupBy_GSTTin
        Me.GridControl1.Location = New System.Drawing.Point(11, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(348, 169)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colType, Me.colSum_Quantity, Me.GridColumn2, Me.colSum_TaxableValues, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.colDescription})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 1
        '
        'colSum_Quantity
        '
        Me.colSum_Quantity.FieldName = "Sum_Quantity"
        Me.colSum_Quantity.Name = "colSum_Quantity"
        Me.colSum_Quantity.Visible = True
        Me.colSum_Quantity.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "Sum_Total Amt."
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'colSum_TaxableValues
        '
        Me.colSum_TaxableValues.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues.Name = "colSum_TaxableValues"
        Me.colSum_TaxableValues.Visible = True
        Me.colSum_TaxableValues.VisibleIndex = 4
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "Sum_SGST Amt."
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "Sum_CGST Amt."
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 6
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "Sum_IGST Amt."
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "Sum_CESS Amt."
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 9
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        column11.[Alias] = "pos"
        columnExpression14.ColumnName = "Tin"
        table3.MetaSerializable = "545|30|125|132"
        table3.Name = "State"
        columnExpression14.Table = table3
        column11.Expression = columnExpression14
        column12.[Alias] = "rt"
        customExpression1.Expression = "[Sale Invoice Item List.IGST]+[Sale Invoice Item List.SGST]+[Sale Invoice Item List.CGST]+[Sale Invoice Item List.CESS]"
        column12.Expression = customExpression1
        column13.[Alias] = "sply_ty"
        customExpression2.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        column13.Expression = customExpression2
        column14.[Alias] = "txval"
        columnExpression15.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression15.ColumnName = "Total Taxable"
        table4.MetaSerializable = "40|20|125|550"
        table4.Name = "Sale Invoice"
        columnExpression15.Table = table4
        column14.Expression = columnExpression15
        column15.[Alias] = "iamt"
        columnExpression16.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression16.ColumnName = "Total IGST"
        columnExpression16.Table = table4
        column15.Expression = columnExpression16
        column16.[Alias] = "samt"
        columnExpression17.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression17.ColumnName = "Total SGST"
        columnExpression17.Table = table4
        column16.Expression = columnExpression17
        column17.[Alias] = "camt"
        columnExpression18.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression18.ColumnName = "Total CGST"
        columnExpression18.Table = table4
        column17.Expression = columnExpression18
        column18.[Alias] = "csamt"
        columnExpression19.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        columnExpression19.ColumnName = "Total CESS"
        columnExpression19.Table = table4
        column18.Expression = columnExpression19
        selectQuery2.Columns.Add(column11)
        selectQuery2.Columns.Add(column12)
        selectQuery2.Columns.Add(column13)
        selectQuery2.Columns.Add(column14)
        selectQuery2.Columns.Add(column15)
        selectQuery2.Columns.Add(column16)
        selectQuery2.Columns.Add(column17)
        selectQuery2.Columns.Add(column18)
        selectQuery2.FilterString = "StartsWith([Sale Invoice.Month], ?month) And [Sale Invoice.Year] = ?year And [Sale Invoice.Company Code] = ?ccode"
        selectQuery2.GroupFilterString = ""
        columnExpression20.ColumnName = "Tin"
        columnExpression20.Table = table3
        group4.Expression = columnExpression20
        customExpression3.Expression = "[Sale Invoice Item List.IGST]+[Sale Invoice Item List.SGST]+[Sale Invoice Item List.CGST]+[Sale Invoice Item List.CESS]"
        group5.Expression = customExpression3
        customExpression4.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        group6.Expression = customExpression4
        selectQuery2.Groups.Add(group4)
        selectQuery2.Groups.Add(group5)
        selectQuery2.Groups.Add(group6)
        selectQuery2.MetaSerializable = "20|20|100|154"
        selectQuery2.Name = "Sale Invoice"
        queryParameter4.Name = "ccode"
        queryParameter4.Type = GetType(Integer)
        queryParameter4.ValueInfo = "1036"
        queryParameter5.Name = "month"
        queryParameter5.Type = GetType(String)
        queryParameter5.ValueInfo = "November"
        queryParameter6.Name = "year"
        queryParameter6.Type = GetType(Integer)
        queryParameter6.ValueInfo = "2017"
        queryParameter7.Name = "State"
        queryParameter7.Type = GetType(String)
        queryParameter7.ValueInfo = "Andhra Pradesh"
        selectQuery2.Parameters.Add(queryParameter4)
        selectQuery2.Parameters.Add(queryParameter5)
        selectQuery2.Parameters.Add(queryParameter6)
        selectQuery2.Parameters.Add(queryParameter7)
        relationColumnInfo2.NestedKeyColumn = "Invoice Code"
        relationColumnInfo2.ParentKeyColumn = "id"
        join2.KeyColumns.Add(relationColumnInfo2)
        table5.MetaSerializable = "195|30|165|474"
        table5.Name = "Sale Invoice Item List"
        join2.Nested = table5
        join2.Parent = table4
        relationColumnInfo3.NestedKeyColumn = "id"
        relationColumnInfo3.ParentKeyColumn = "Business Name"
        join3.KeyColumns.Add(relationColumnInfo3)
        table6.MetaSerializable = "390|30|125|379"
        table6.Name = "Business"
        join3.Nested = table6
        join3.Parent = table4
        relationColumnInfo4.NestedKeyColumn = "State"
        relationColumnInfo4.ParentKeyColumn = "State"
        join4.KeyColumns.Add(relationColumnInfo4)
        join4.Nested = table3
        join4.Parent = table6
        selectQuery2.Relations.Add(join2)
        selectQuery2.Relations.Add(join3)
        selectQuery2.Relations.Add(join4)
        selectQuery2.Tables.Add(table4)
        selectQuery2.Tables.Add(table5)
        selectQuery2.Tables.Add(table6)
        selectQuery2.Tables.Add(table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'frmGSTR_1_Json
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 271)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGSTR_1_Json"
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
    Friend WithEvents DB_GroupBy_GSTTin As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_Quantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
End Class
