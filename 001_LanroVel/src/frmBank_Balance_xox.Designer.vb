<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBank_Balance_xox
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
        Dim CustomExpression1 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Parameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBank_Balance_xox))
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression2 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Parameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar1 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar2 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Me.colCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClosingBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidenty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpr1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionContentContainer1 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccordionControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'colCredit
        '
        Me.colCredit.FieldName = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.Visible = True
        Me.colCredit.VisibleIndex = 4
        '
        'colDebit
        '
        Me.colDebit.FieldName = "Debit"
        Me.colDebit.Name = "colDebit"
        Me.colDebit.Visible = True
        Me.colDebit.VisibleIndex = 3
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Column1.[Alias] = "Expr"
        CustomExpression1.Expression = "IIF([Bank Balance.Clossing Balance]<0, REPLACE(TOSTR([Bank Balance.Clossing Balance]), '-', '')+' Debit', REPLACE(TOSTR([Bank Balance.Clossing Balance]), '-', '')+' Credit')" & Global.Microsoft.VisualBasic.ChrW(10)
        Column1.Expression = CustomExpression1
        ColumnExpression1.ColumnName = "Bank Name"
        Table1.MetaSerializable = "185|30|125|132"
        Table1.Name = "Banks"
        ColumnExpression1.Table = Table1
        Column4.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "BankName"
        Table2.MetaSerializable = "30|30|125|132"
        Table2.Name = "Bank Balance"
        ColumnExpression2.Table = Table2
        Column5.Expression = ColumnExpression2
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.FilterString = "[Bank Balance.Company Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.Name = "Bank Balance"
        Parameter1.Name = "Parameter1"
        Parameter1.Type = GetType(Integer)
        Parameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(Parameter1)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "BankName"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Join1.Parent = Table2
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(290, 42)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(10, 10, 5, 10)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(558, 434)
        Me.SplitContainerControl1.SplitterPosition = 215
        Me.SplitContainerControl1.TabIndex = 2
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "Bank Balance Ledger"
        Me.GridControl2.DataSource = Me.SqlDataSource2
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(10, 10)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(323, 414)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        ColumnExpression3.ColumnName = "Date"
        Table3.MetaSerializable = "30|30|210|246"
        Table3.Name = "Bank Balance Ledger"
        ColumnExpression3.Table = Table3
        Column6.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "Type"
        ColumnExpression4.Table = Table3
        Column7.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "Doc No"
        ColumnExpression5.Table = Table3
        Column8.Expression = ColumnExpression5
        Column9.[Alias] = "Expr"
        CustomExpression2.Expression = "IIF([Bank Balance Ledger.Closing Balance]" & Global.Microsoft.VisualBasic.ChrW(10) & "<0,REPLACE(TOSTR([Bank Balance Ledger.Closing Balance]), '-', '')+' Debit'  ,TOSTR([Bank Balance Ledger.Closing Balance])+' Credit')"
        Column9.Expression = CustomExpression2
        ColumnExpression6.ColumnName = "identy"
        ColumnExpression6.Table = Table3
        Column10.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "Debit"
        ColumnExpression7.Table = Table3
        Column11.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Credit"
        ColumnExpression8.Table = Table3
        Column12.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Remark"
        ColumnExpression9.Table = Table3
        Column13.Expression = ColumnExpression9
        SelectQuery2.Columns.Add(Column6)
        SelectQuery2.Columns.Add(Column7)
        SelectQuery2.Columns.Add(Column8)
        SelectQuery2.Columns.Add(Column9)
        SelectQuery2.Columns.Add(Column10)
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.Columns.Add(Column13)
        SelectQuery2.FilterString = "[Bank Balance Ledger.identy] = ?Parameter1"
        SelectQuery2.GroupFilterString = ""
        SelectQuery2.Name = "Bank Balance Ledger"
        Parameter2.Name = "Parameter1"
        Parameter2.Type = GetType(Integer)
        Parameter2.ValueInfo = "2002"
        SelectQuery2.Parameters.Add(Parameter2)
        SelectQuery2.Tables.Add(Table3)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDate, Me.colType, Me.colDocNo, Me.colClosingBalance, Me.colidenty, Me.colDebit, Me.colCredit, Me.colRemark, Me.colExpr1})
        GridFormatRule1.Column = Me.colCredit
        GridFormatRule1.ColumnApplyTo = Me.colCredit
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleDataBar1.PredefinedName = "Blue"
        GridFormatRule1.Rule = FormatConditionRuleDataBar1
        GridFormatRule2.Column = Me.colDebit
        GridFormatRule2.ColumnApplyTo = Me.colDebit
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleDataBar2.PredefinedName = "Coral"
        GridFormatRule2.Rule = FormatConditionRuleDataBar2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colType, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colDate
        '
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 1
        '
        'colDocNo
        '
        Me.colDocNo.FieldName = "Doc No"
        Me.colDocNo.Name = "colDocNo"
        Me.colDocNo.Visible = True
        Me.colDocNo.VisibleIndex = 2
        '
        'colClosingBalance
        '
        Me.colClosingBalance.FieldName = "Closing Balance"
        Me.colClosingBalance.Name = "colClosingBalance"
        '
        'colidenty
        '
        Me.colidenty.FieldName = "identy"
        Me.colidenty.Name = "colidenty"
        '
        'colRemark
        '
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 6
        '
        'colExpr1
        '
        Me.colExpr1.Caption = "Clossing Balance"
        Me.colExpr1.FieldName = "Expr"
        Me.colExpr1.Name = "colExpr1"
        Me.colExpr1.Visible = True
        Me.colExpr1.VisibleIndex = 5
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
        'AccordionControl1
        '
        Me.AccordionControl1.Controls.Add(Me.AccordionContentContainer1)
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Hidden
        Me.AccordionControl1.Size = New System.Drawing.Size(260, 476)
        Me.AccordionControl1.TabIndex = 3
        Me.AccordionControl1.Text = "AccordionControl1"
        '
        'AccordionContentContainer1
        '
        Me.AccordionContentContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionContentContainer1.Appearance.Options.UseBackColor = True
        Me.AccordionContentContainer1.Name = "AccordionContentContainer1"
        Me.AccordionContentContainer1.Size = New System.Drawing.Size(260, 332)
        Me.AccordionContentContainer1.TabIndex = 1
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement2})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Select Banks"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.ContentContainer = Me.AccordionContentContainer1
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement2.Text = "Owner"
        '
        'frmBank_Balance_xox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.AccordionControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "frmBank_Balance_xox"
        Me.Size = New System.Drawing.Size(848, 476)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1.ImageSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharedImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccordionControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClosingBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidenty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SharedImageCollection1 As DevExpress.Utils.SharedImageCollection
    Public WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colExpr1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionContentContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement2 As DevExpress.XtraBars.Navigation.AccordionControlElement
End Class
