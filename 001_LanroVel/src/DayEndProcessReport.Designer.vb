<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DayEndProcessReport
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
        Dim customizeCommand1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim QueryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DayEndProcessReport))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.CmbCounter = New DevExpress.XtraEditors.LookUpEdit()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClose_Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiff_Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCounter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCounter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.CmbCounter)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(826, 53)
        Me.PanelControl1.TabIndex = 0
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Image = My.Resources.Resources.broom
        Me.btnClear.Location = New System.Drawing.Point(664, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(83, 30)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "Clear"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(349, 21)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Counter"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(176, 21)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "To Date"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(233, 17)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit2.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(575, 10)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 30)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Search"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "From"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(57, 17)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit1.TabIndex = 2
        '
        'CmbCounter
        '
        Me.CmbCounter.EditValue = ""
        Me.CmbCounter.Location = New System.Drawing.Point(407, 15)
        Me.CmbCounter.Name = "CmbCounter"
        Me.CmbCounter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.Appearance.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbCounter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCounter.Properties.DataSource = Me.BindingSource2
        Me.CmbCounter.Properties.DisplayMember = "Counter_Name"
        Me.CmbCounter.Properties.NullText = ""
        Me.CmbCounter.Properties.PopupSizeable = False
        Me.CmbCounter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCounter.Properties.ValueMember = "Counter_Name"
        Me.CmbCounter.Size = New System.Drawing.Size(162, 24)
        Me.CmbCounter.TabIndex = 14
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Query"
        Me.BindingSource2.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        customizeCommand1.Name = "Query"
        QueryParameter5.Name = "Parameter1"
        QueryParameter5.Type = GetType(Integer)
        QueryParameter5.ValueInfo = "0"
        customizeCommand1.Parameters.Add(QueryParameter5)
        customizeCommand1.Sql = "select  DISTINCT  Counter_Name from DayEndProcess where Company_ID=@Parameter1"
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customizeCommand1})
        Me.SqlDataSource2.ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iU3FsRGF0YVNvdXJjZTIiPjxWaWV3IE5hbWU9IlF1ZXJ5Ij48RmllbGQgTmFtZT0iQ291bnRlcl" & _
    "9OYW1lIiBUeXBlPSJTdHJpbmciIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(826, 597)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(822, 593)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DayEndProReport"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        customSqlQuery1.Name = "DayEndProReport"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Date)
        QueryParameter2.ValueInfo = "1753-01-01"
        QueryParameter3.Name = "Parameter3"
        QueryParameter3.Type = GetType(Date)
        QueryParameter3.ValueInfo = "1753-01-01"
        QueryParameter4.Name = "Parameter4"
        QueryParameter4.Type = GetType(String)
        QueryParameter4.ValueInfo = "0"
        customSqlQuery1.Parameters.Add(QueryParameter1)
        customSqlQuery1.Parameters.Add(QueryParameter2)
        customSqlQuery1.Parameters.Add(QueryParameter3)
        customSqlQuery1.Parameters.Add(QueryParameter4)
        customSqlQuery1.Sql = resources.GetString("CustomSqlQuery2.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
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
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDate, Me.colAmount, Me.colClose_Amount, Me.colDiff_Amount, Me.colCounter_Name, Me.colUser_ID, Me.colCompany_ID, Me.colUserName})
        FormatConditionRuleExpression1.Expression = "[Diff_Amount] > 0"
        FormatConditionRuleExpression1.PredefinedName = "Green Bold Text"
        GridFormatRule1.Name = "Format0"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        FormatConditionRuleExpression2.Expression = "[Diff_Amount] < 0"
        FormatConditionRuleExpression2.PredefinedName = "Red Bold Text"
        GridFormatRule2.Name = "Format1"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Close_Amount", Me.colClose_Amount, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Diff_Amount", Me.colDiff_Amount, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.RtfPageHeader = resources.GetString("GridView1.OptionsPrint.RtfPageHeader")
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDate.AppearanceHeader.Options.UseFont = True
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.AllowFocus = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAmount.AppearanceHeader.Options.UseFont = True
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "Amount"
        Me.colAmount.DisplayFormat.FormatString = "{0:N2}"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:N2}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 1
        '
        'colClose_Amount
        '
        Me.colClose_Amount.AppearanceCell.Options.UseTextOptions = True
        Me.colClose_Amount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClose_Amount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colClose_Amount.AppearanceHeader.Options.UseFont = True
        Me.colClose_Amount.AppearanceHeader.Options.UseTextOptions = True
        Me.colClose_Amount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClose_Amount.Caption = "Close Amount"
        Me.colClose_Amount.DisplayFormat.FormatString = "{0:N2}"
        Me.colClose_Amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colClose_Amount.FieldName = "Close_Amount"
        Me.colClose_Amount.Name = "colClose_Amount"
        Me.colClose_Amount.OptionsColumn.AllowEdit = False
        Me.colClose_Amount.OptionsColumn.AllowFocus = False
        Me.colClose_Amount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Close_Amount", "{0:N2}")})
        Me.colClose_Amount.Visible = True
        Me.colClose_Amount.VisibleIndex = 2
        '
        'colDiff_Amount
        '
        Me.colDiff_Amount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDiff_Amount.AppearanceCell.Options.UseFont = True
        Me.colDiff_Amount.AppearanceCell.Options.UseTextOptions = True
        Me.colDiff_Amount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiff_Amount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDiff_Amount.AppearanceHeader.Options.UseFont = True
        Me.colDiff_Amount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiff_Amount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiff_Amount.Caption = "Diff Amount"
        Me.colDiff_Amount.DisplayFormat.FormatString = "{0:N2}"
        Me.colDiff_Amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiff_Amount.FieldName = "Diff_Amount"
        Me.colDiff_Amount.Name = "colDiff_Amount"
        Me.colDiff_Amount.OptionsColumn.AllowEdit = False
        Me.colDiff_Amount.OptionsColumn.AllowFocus = False
        Me.colDiff_Amount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Diff_Amount", "{0:N2}")})
        Me.colDiff_Amount.Visible = True
        Me.colDiff_Amount.VisibleIndex = 3
        '
        'colCounter_Name
        '
        Me.colCounter_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colCounter_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCounter_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCounter_Name.AppearanceHeader.Options.UseFont = True
        Me.colCounter_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colCounter_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCounter_Name.Caption = "Counter"
        Me.colCounter_Name.FieldName = "Counter_Name"
        Me.colCounter_Name.Name = "colCounter_Name"
        Me.colCounter_Name.OptionsColumn.AllowEdit = False
        Me.colCounter_Name.OptionsColumn.AllowFocus = False
        Me.colCounter_Name.Visible = True
        Me.colCounter_Name.VisibleIndex = 4
        '
        'colUser_ID
        '
        Me.colUser_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colUser_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUser_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUser_ID.AppearanceHeader.Options.UseFont = True
        Me.colUser_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUser_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUser_ID.FieldName = "User_ID"
        Me.colUser_ID.Name = "colUser_ID"
        Me.colUser_ID.OptionsColumn.AllowEdit = False
        Me.colUser_ID.OptionsColumn.AllowFocus = False
        '
        'colCompany_ID
        '
        Me.colCompany_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCompany_ID.AppearanceHeader.Options.UseFont = True
        Me.colCompany_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.FieldName = "Company_ID"
        Me.colCompany_ID.Name = "colCompany_ID"
        Me.colCompany_ID.OptionsColumn.AllowEdit = False
        Me.colCompany_ID.OptionsColumn.AllowFocus = False
        '
        'colUserName
        '
        Me.colUserName.AppearanceCell.Options.UseTextOptions = True
        Me.colUserName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUserName.AppearanceHeader.Options.UseFont = True
        Me.colUserName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 5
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
        Me.ImageCollection1.Images.SetKeyName(10, "MailMergeMergeToFax.png")
        '
        'DayEndProcessReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "DayEndProcessReport"
        Me.Size = New System.Drawing.Size(826, 650)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCounter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClose_Amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiff_Amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCounter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCounter As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
End Class
