Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim GridLevelNode5 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.CmbType.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbType.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbType.Properties.Items.AddRange(New Object() {"Blank Table", "Running Table", "Printed Table", "Paid Table"})
        Me.CmbType.Size = New System.Drawing.Size(150, 24)
        Me.CmbType.TabIndex = 68
        '
        'SimpleButton26
        '
        Me.SimpleButton26.AllowFocus = False
        Me.SimpleButton26.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton26.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton26.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton26.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton26.Appearance.Options.UseBackColor = True
        Me.SimpleButton26.Appearance.Options.UseBorderColor = True
        Me.SimpleButton26.Appearance.Options.UseFont = True
        Me.SimpleButton26.Appearance.Options.UseForeColor = True
        Me.SimpleButton26.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton26.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton26.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton26.Image = My.Resources.Resources.edit__1_
        Me.SimpleButton26.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton26.ImageToTextIndent = 1
        Me.SimpleButton26.Location = New System.Drawing.Point(279, 391)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(29, 21)
        Me.SimpleButton26.TabIndex = 67
        '
        'SimpleButton25
        '
        Me.SimpleButton25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton25.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton25.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton25.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton25.Appearance.Options.UseBackColor = True
        Me.SimpleButton25.Appearance.Options.UseBorderColor = True
        Me.SimpleButton25.Appearance.Options.UseFont = True
        Me.SimpleButton25.Appearance.Options.UseForeColor = True
        Me.SimpleButton25.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton25.Location = New System.Drawing.Point(317, 447)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton25.TabIndex = 60
        Me.SimpleButton25.Text = "View Table"
        '
        'CmbOrderType
        '
        Me.CmbOrderType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbOrderType.EditValue = "Table"
        Me.CmbOrderType.Location = New System.Drawing.Point(395, 390)
        Me.CmbOrderType.Name = "CmbOrderType"
        Me.CmbOrderType.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CmbOrderType.Properties.Appearance.Options.UseFont = True
        Me.CmbOrderType.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrderType.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbOrderType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrderType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbOrderType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrderType.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbOrderType.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrderType.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbOrderType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbOrderType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbOrderType.Properties.Items.AddRange(New Object() {"Table", "Pick Up", "Home Delivery"})
        Me.CmbOrderType.Size = New System.Drawing.Size(187, 24)
        Me.CmbOrderType.TabIndex = 59
        '
        'ChkQuickCust
        '
        Me.ChkQuickCust.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkQuickCust.Location = New System.Drawing.Point(418, 449)
        Me.ChkQuickCust.Name = "ChkQuickCust"
        Me.ChkQuickCust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkQuickCust.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkQuickCust.Properties.Appearance.Options.UseFont = True
        Me.ChkQuickCust.Properties.Appearance.Options.UseForeColor = True
        Me.ChkQuickCust.Properties.Caption = "Quick Customer Save"
        Me.ChkQuickCust.Size = New System.Drawing.Size(163, 20)
        Me.ChkQuickCust.TabIndex = 26
        '
        'CmbCaptain
        '
        Me.CmbCaptain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbCaptain.Location = New System.Drawing.Point(395, 419)
        Me.CmbCaptain.Name = "CmbCaptain"
        Me.CmbCaptain.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.CmbCaptain.Properties.Appearance.Options.UseFont = True
        Me.CmbCaptain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbCaptain.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCaptain.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("UserName", "Captain Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Captain ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.CmbCaptain.Properties.DataSource = Me.BindingSource2
        Me.CmbCaptain.Properties.DisplayMember = "UserName"
        Me.CmbCaptain.Properties.EditFormat.FormatString = "N2"
        Me.CmbCaptain.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CmbCaptain.Properties.NullText = ""
        Me.CmbCaptain.Properties.ValueMember = "id"
        Me.CmbCaptain.Size = New System.Drawing.Size(187, 24)
        Me.CmbCaptain.TabIndex = 56
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Login"
        Me.BindingSource2.DataSource = Me.SqlDataSource4
        '
        'SqlDataSource4
        '
        Me.SqlDataSource4.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource4.Name = "SqlDataSource4"
        ColumnExpression9.ColumnName = "UserName"
        Table5.MetaSerializable = "30|30|125|267"
        Table5.Name = "Login"
        ColumnExpression9.Table = Table5
        Column12.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "id"
        ColumnExpression10.Table = Table5
        Column13.Expression = ColumnExpression10
        SelectQuery3.Columns.Add(Column12)
        SelectQuery3.Columns.Add(Column13)
        SelectQuery3.FilterString = "[Login.IsCaptain] = ?Parameter1"
        SelectQuery3.GroupFilterString = ""
        SelectQuery3.Name = "Login"
        QueryParameter5.Name = "Parameter1"
        QueryParameter5.Type = GetType(Boolean)
        QueryParameter5.ValueInfo = "False"
        SelectQuery3.Parameters.Add(QueryParameter5)
        SelectQuery3.Tables.Add(Table5)
        Me.SqlDataSource4.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource4.ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iU3FsRGF0YVNvdXJjZTQiPjxWaWV3IE5hbWU9IkxvZ2luIj48RmllbGQgTmFtZ" & _
    "T0iVXNlck5hbWUiIFR5cGU9IlN0cmluZyIgLz48RmllbGQgTmFtZT0iaWQiIFR5cGU9IkludDMyIi" & _
    "AvPjwvVmlldz48L0RhdGFTZXQ+"
        '
        'LabelControl50
        '
        Me.LabelControl50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Location = New System.Drawing.Point(321, 423)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl50.TabIndex = 58
        Me.LabelControl50.Text = "Captain"
        '
        'CmbWaiter
        '
        Me.CmbWaiter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CmbWaiter.Location = New System.Drawing.Point(124, 448)
        Me.CmbWaiter.Name = "CmbWaiter"
        Me.CmbWaiter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.CmbWaiter.Properties.Appearance.Options.UseFont = True
        Me.CmbWaiter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbWaiter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWaiter.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Waiter_Name", "Waiter Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Waiter_ID", "Waiter ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.CmbWaiter.Properties.DataSource = Me.Waiter_MasterBindingSource
        Me.CmbWaiter.Properties.DisplayMember = "Waiter_Name"
        Me.CmbWaiter.Properties.EditFormat.FormatString = "N2"
        Me.CmbWaiter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CmbWaiter.Properties.NullText = ""
        Me.CmbWaiter.Properties.ValueMember = "Waiter_ID"
        Me.CmbWaiter.Size = New System.Drawing.Size(187, 24)
        Me.CmbWaiter.TabIndex = 57
        '
        'Waiter_MasterBindingSource
        '
        Me.Waiter_MasterBindingSource.DataMember = "Waiter_Master"
        Me.Waiter_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LabelControl49
        '
        Me.LabelControl49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Location = New System.Drawing.Point(19, 452)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(41, 17)
        Me.LabelControl49.TabIndex = 56
        Me.LabelControl49.Text = "Waiter"
        '
        'LabelControl47
        '
        Me.LabelControl47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseForeColor = True
        Me.LabelControl47.Location = New System.Drawing.Point(321, 394)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl47.TabIndex = 55
        Me.LabelControl47.Text = "Order Type"
        '
        'cmdTable
        '
        Me.cmdTable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTable.Enabled = False
        Me.cmdTable.Location = New System.Drawing.Point(124, 419)
        Me.cmdTable.Name = "cmdTable"
        Me.cmdTable.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.cmdTable.Properties.Appearance.Options.UseFont = True
        Me.cmdTable.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmdTable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmdTable.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Table_Name", "Table Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Table_ID", "Table ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Type", "Type"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Capacity", "Capacity")})
        Me.cmdTable.Properties.DataSource = Me.Table_MasterBindingSource
        Me.cmdTable.Properties.DisplayMember = "Table_Name"
        Me.cmdTable.Properties.EditFormat.FormatString = "N2"
        Me.cmdTable.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmdTable.Properties.NullText = ""
        Me.cmdTable.Properties.ValueMember = "Table_ID"
        Me.cmdTable.Size = New System.Drawing.Size(187, 24)
        Me.cmdTable.TabIndex = 55
        '
        'Table_MasterBindingSource
        '
        Me.Table_MasterBindingSource.DataMember = "Table_Master"
        Me.Table_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LabelControl46
        '
        Me.LabelControl46.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseForeColor = True
        Me.LabelControl46.Location = New System.Drawing.Point(19, 423)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl46.TabIndex = 53
        Me.LabelControl46.Text = "Table"
        '
        'cmbSales
        '
        Me.cmbSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbSales.Location = New System.Drawing.Point(164, 358)
        Me.cmbSales.Name = "cmbSales"
        Me.cmbSales.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.cmbSales.Properties.Appearance.Options.UseFont = True
        Me.cmbSales.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmbSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSales.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Salesman_ID", "Salesman_ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Code", "Salesman Code"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Name", "Salesman Name")})
        Me.cmbSales.Properties.DataSource = Me.SalesMan_MasterBindingSource
        Me.cmbSales.Properties.DisplayMember = "Saleman_Name"
        Me.cmbSales.Properties.EditFormat.FormatString = "N2"
        Me.cmbSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbSales.Properties.NullText = ""
        Me.cmbSales.Properties.ValueMember = "Salesman_ID"
        Me.cmbSales.Size = New System.Drawing.Size(53, 24)
        Me.cmbSales.TabIndex = 18
        Me.cmbSales.Visible = False
        '
        'SalesMan_MasterBindingSource
        '
        Me.SalesMan_MasterBindingSource.DataMember = "SalesMan_Master"
        Me.SalesMan_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LabelControl45
        '
        Me.LabelControl45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseForeColor = True
        Me.LabelControl45.Location = New System.Drawing.Point(92, 359)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl45.TabIndex = 51
        Me.LabelControl45.Text = "Sale's Man"
        Me.LabelControl45.Visible = False
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.SaleInvoiceItemListBindingSource
        GridLevelNode5.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode5})
        Me.GridControl2.Location = New System.Drawing.Point(5, 53)
        Me.GridControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl2.MainView = Me.GridView5
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3, Me.RepositoryItemTextEdit2, Me.RepositoryItemButtonEdit4, Me.RepositoryItemButtonEdit5, Me.RepositoryItemButtonEdit6, Me.btnPlus, Me.btnMinus, Me.btnSalesMan, Me.RepbtnRemark})
        Me.GridControl2.Size = New System.Drawing.Size(844, 303)
        Me.GridControl2.TabIndex = 50
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.EvenRow.Options.UseFont = True
        Me.GridView5.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView5.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView5.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.GroupRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.GroupRow.Options.UseFont = True
        Me.GridView5.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView5.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.OddRow.Options.UseFont = True
        Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.Row.Options.UseFont = True
        Me.GridView5.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView5.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView5.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colItem, Me.ColKot_No, Me.colDescription, Me.colType, Me.GridColumn1, Me.colQuantity, Me.GridColumn2, Me.GridColumn3, Me.colTotalDiscount, Me.colTaxableValues, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.colInvoiceCode, Me.colCompanyCode, Me.colLastQuantity, Me.ColRemark, Me.GridColumn17, Me.perdiscount, Me.GridColumn15, Me.GridColumn14, Me.ColRemarkbtn, Me.GridColumn7, Me.GridColumn8, Me.stablerate, Me.colweightfrommachine, Me.colGSTDiscount, Me.colWithoutGSTRate_New, Me.colposweight, Me.colmesure, Me.colB2cTaxable, Me.colsaving, Me.GridColumn9, Me.colwithoutGSTTotal, Me.colWithoutGSTDiscount, Me.colWithoutGSTRate, Me.ColSalesman_ID})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView5.GridControl = Me.GridControl2
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView5.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.MultiSelect = True
        Me.GridView5.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.RowHeight = 40
        Me.GridView5.ViewCaptionHeight = 30
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'ColKot_No
        '
        Me.ColKot_No.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.ColKot_No.AppearanceCell.Options.UseFont = True
        Me.ColKot_No.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.ColKot_No.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.ColKot_No.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.ColKot_No.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.ColKot_No.AppearanceHeader.Options.UseBackColor = True
        Me.ColKot_No.AppearanceHeader.Options.UseBorderColor = True
        Me.ColKot_No.AppearanceHeader.Options.UseFont = True
        Me.ColKot_No.AppearanceHeader.Options.UseForeColor = True
        Me.ColKot_No.Caption = "Kot No"
        Me.ColKot_No.FieldName = "Kot_No"
        Me.ColKot_No.Name = "ColKot_No"
        Me.ColKot_No.OptionsColumn.AllowEdit = False
        Me.ColKot_No.Visible = True
        Me.ColKot_No.VisibleIndex = 1
        Me.ColKot_No.Width = 45
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQuantity.AppearanceCell.Options.UseFont = True
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colQuantity.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colQuantity.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colQuantity.AppearanceHeader.Options.UseFont = True
        Me.colQuantity.AppearanceHeader.Options.UseForeColor = True
        Me.colQuantity.Caption = "Qty"
        Me.colQuantity.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.OptionsColumn.AllowEdit = False
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 2
        Me.colQuantity.Width = 41
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn2.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.Caption = "Rate"
        Me.GridColumn2.FieldName = "1/Rate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        Me.GridColumn2.Width = 20
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "1/Discount"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.colTotalDiscount.AppearanceCell.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.colTotalDiscount.AppearanceCell.Options.UseFont = True
        Me.colTotalDiscount.AppearanceCell.Options.UseForeColor = True
        Me.colTotalDiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalDiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalDiscount.AppearanceHeader.Options.UseFont = True
        Me.colTotalDiscount.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalDiscount.Caption = "Saving"
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 4
        Me.colTotalDiscount.Width = 30
        '
        'colTaxableValues
        '
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        '
        'colCGST
        '
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        '
        'colCGSTAmt_
        '
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        '
        'colSGST
        '
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        '
        'colSGSTAmt_
        '
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        '
        'colIGST
        '
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        '
        'colIGSTAmt_
        '
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        '
        'colCESS
        '
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        '
        'colCESSAmt_
        '
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotalAmt_.AppearanceCell.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceCell.Options.UseFont = True
        Me.colTotalAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colTotalAmt_.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalAmt_.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colTotalAmt_.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceHeader.Options.UseFont = True
        Me.colTotalAmt_.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalAmt_.Caption = "Total"
        Me.colTotalAmt_.DisplayFormat.FormatString = "₹ {0}"
        Me.colTotalAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.Visible = True
        Me.colTotalAmt_.VisibleIndex = 9
        Me.colTotalAmt_.Width = 36
        '
        'colInvoiceCode
        '
        Me.colInvoiceCode.FieldName = "Invoice Code"
        Me.colInvoiceCode.Name = "colInvoiceCode"
        '
        'colCompanyCode
        '
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        '
        'colLastQuantity
        '
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        '
        'ColRemark
        '
        Me.ColRemark.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.ColRemark.AppearanceCell.Options.UseFont = True
        Me.ColRemark.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.ColRemark.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.ColRemark.AppearanceHeader.Options.UseFont = True
        Me.ColRemark.AppearanceHeader.Options.UseForeColor = True
        Me.ColRemark.Caption = "Remark"
        Me.ColRemark.FieldName = "Remark"
        Me.ColRemark.Name = "ColRemark"
        Me.ColRemark.Visible = True
        Me.ColRemark.VisibleIndex = 11
        Me.ColRemark.Width = 30
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn17.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseBorderColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn17.Caption = "SalesMan"
        Me.GridColumn17.ColumnEdit = Me.btnSalesMan
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.FixedWidth = True
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 12
        Me.GridColumn17.Width = 47
        '
        'btnSalesMan
        '
        Me.btnSalesMan.AutoHeight = False
        Me.btnSalesMan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources._15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject19, "", Nothing, Nothing, True)})
        Me.btnSalesMan.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalesMan.Name = "btnSalesMan"
        Me.btnSalesMan.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'perdiscount
        '
        Me.perdiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.perdiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.perdiscount.AppearanceHeader.Options.UseFont = True
        Me.perdiscount.AppearanceHeader.Options.UseForeColor = True
        Me.perdiscount.ColumnEdit = Me.RepositoryItemButtonEdit6
        Me.perdiscount.Image = CType(resources.GetObject("perdiscount.Image"), System.Drawing.Image)
        Me.perdiscount.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.perdiscount.MaxWidth = 49
        Me.perdiscount.Name = "perdiscount"
        Me.perdiscount.OptionsColumn.FixedWidth = True
        Me.perdiscount.ToolTip = "Discount"
        Me.perdiscount.Visible = True
        Me.perdiscount.VisibleIndex = 15
        Me.perdiscount.Width = 49
        '
        'RepositoryItemButtonEdit6
        '
        Me.RepositoryItemButtonEdit6.AutoHeight = False
        SerializableAppearanceObject20.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject20.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject20.Options.UseFont = True
        SerializableAppearanceObject20.Options.UseForeColor = True
        SerializableAppearanceObject21.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject21.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject21.Options.UseFont = True
        SerializableAppearanceObject21.Options.UseForeColor = True
        SerializableAppearanceObject22.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject22.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject22.Options.UseFont = True
        SerializableAppearanceObject22.Options.UseForeColor = True
        SerializableAppearanceObject23.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject23.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject23.Options.UseFont = True
        SerializableAppearanceObject23.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopLeft, CType(resources.GetObject("RepositoryItemButtonEdit6.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject20, SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit6.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit6.Name = "RepositoryItemButtonEdit6"
        Me.RepositoryItemButtonEdit6.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.ColumnEdit = Me.btnPlus
        Me.GridColumn15.Image = My.Resources.Resources.aaa
        Me.GridColumn15.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn15.MaxWidth = 47
        Me.GridColumn15.MinWidth = 47
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.FixedWidth = True
        Me.GridColumn15.ToolTip = "Qty Increase"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 13
        Me.GridColumn15.Width = 47
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPlus.Appearance.Options.UseBackColor = True
        Me.btnPlus.AutoHeight = False
        Me.btnPlus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.aaa, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject24, "", Nothing, Nothing, True)})
        Me.btnPlus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.ColumnEdit = Me.btnMinus
        Me.GridColumn14.Image = My.Resources.Resources.dsgerh1
        Me.GridColumn14.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn14.MaxWidth = 47
        Me.GridColumn14.MinWidth = 47
        Me.GridColumn14.Name = "GridColumn14"
    End Sub
End Class
