Partial Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter9 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter10 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter11 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter12 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaleRecord_Print))
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbLayout = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ChkPayOption = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Sale_InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PnlPaymentOption = New DevExpress.XtraEditors.PanelControl()
        Me.PnlDetail = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbltype = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CmbWallet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDetail = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDetail = New DevExpress.XtraEditors.TextEdit()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtTraID = New DevExpress.XtraEditors.TextEdit()
        Me.lblTraID = New DevExpress.XtraEditors.LabelControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblAmt = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Col_Type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Detail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_T_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_User_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Company_Code = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RBtnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.btn_Close = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_LAYOFF = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_OnAC = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_DebitCard = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Wallet = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_CreditCard = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Cash = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Cheque = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillingAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShippingAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCounter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaleInvoice_BusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaleman_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColIspaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColTable_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Sale_InvoiceTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sale_InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlPaymentOption.SuspendLayout()
        Me.PnlDetail.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.CmbLayout)
        Me.PanelControl1.Controls.Add(Me.ChkPayOption)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(967, 84)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(625, 44)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(77, 28)
        Me.SimpleButton5.TabIndex = 26
        Me.SimpleButton5.Text = "Submit"
        '
        'CmbLayout
        '
        Me.CmbLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbLayout.EditValue = "Cash -> Wallet"
        Me.CmbLayout.Location = New System.Drawing.Point(471, 45)
        Me.CmbLayout.Name = "CmbLayout"
        Me.CmbLayout.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.Appearance.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbLayout.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbLayout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLayout.Properties.Items.AddRange(New Object() {"Cash -> Wallet", "Wallet -> Cash"})
        Me.CmbLayout.Size = New System.Drawing.Size(147, 26)
        Me.CmbLayout.TabIndex = 25
        '
        'ChkPayOption
        '
        Me.ChkPayOption.Location = New System.Drawing.Point(575, 21)
        Me.ChkPayOption.Name = "ChkPayOption"
        Me.ChkPayOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkPayOption.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkPayOption.Properties.Appearance.Options.UseFont = True
        Me.ChkPayOption.Properties.Appearance.Options.UseForeColor = True
        Me.ChkPayOption.Properties.Caption = "Payment Option"
        Me.ChkPayOption.Size = New System.Drawing.Size(127, 20)
        Me.ChkPayOption.TabIndex = 24
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.broom
        Me.SimpleButton3.Location = New System.Drawing.Point(307, 44)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(77, 28)
        Me.SimpleButton3.TabIndex = 15
        Me.SimpleButton3.Text = "Clear"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(27, 53)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Business"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(96, 47)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User Name", "User Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.TextEdit2.Properties.DataSource = Me.BusinessBindingSource
        Me.TextEdit2.Properties.DisplayMember = "Business Name"
        Me.TextEdit2.Properties.NullText = ""
        Me.TextEdit2.Properties.ValueMember = "id"
        Me.TextEdit2.Size = New System.Drawing.Size(116, 26)
        Me.TextEdit2.TabIndex = 1
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(224, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Invoice ID"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(27, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Invioce Dt"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(96, 15)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(116, 26)
        Me.DateEdit1.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(292, 12)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Invoice ID", "Invoice ID"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.TextEdit1.Properties.DataSource = Me.Sale_InvoiceBindingSource
        Me.TextEdit1.Properties.DisplayMember = "Invoice ID"
        Me.TextEdit1.Properties.NullText = ""
        Me.TextEdit1.Properties.ValueMember = "id"
        Me.TextEdit1.Size = New System.Drawing.Size(116, 26)
        Me.TextEdit1.TabIndex = 0
        '
        'Sale_InvoiceBindingSource
        '
        Me.Sale_InvoiceBindingSource.DataMember = "Sale Invoice"
        Me.Sale_InvoiceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.printer
        Me.SimpleButton2.Location = New System.Drawing.Point(388, 44)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(77, 28)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Print"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(226, 44)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(77, 28)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Search"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PnlPaymentOption)
        Me.PanelControl2.Controls.Add(Me.Panel2)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 84)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(967, 442)
        Me.PanelControl2.TabIndex = 1
        '
        'PnlPaymentOption
        '
        Me.PnlPaymentOption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlPaymentOption.Controls.Add(Me.PnlDetail)
        Me.PnlPaymentOption.Controls.Add(Me.GridControl4)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Close)
        Me.PnlPaymentOption.Controls.Add(Me.SimpleButton4)
        Me.PnlPaymentOption.Controls.Add(Me.btn_LAYOFF)
        Me.PnlPaymentOption.Controls.Add(Me.btn_OnAC)
        Me.PnlPaymentOption.Controls.Add(Me.btn_DebitCard)
        Me.PnlPaymentOption.Controls.Add(Me.Btn_Wallet)
        Me.PnlPaymentOption.Controls.Add(Me.btn_CreditCard)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cash)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cheque)
        Me.PnlPaymentOption.Controls.Add(Me.lblDiscount)
        Me.PnlPaymentOption.Controls.Add(Me.LabelControl14)
        Me.PnlPaymentOption.Location = New System.Drawing.Point(66, 11)
        Me.PnlPaymentOption.Name = "PnlPaymentOption"
        Me.PnlPaymentOption.Size = New System.Drawing.Size(825, 347)
        Me.PnlPaymentOption.TabIndex = 75
        Me.PnlPaymentOption.Visible = False
        '
        'PnlDetail
        '
        Me.PnlDetail.Controls.Add(Me.Panel3)
        Me.PnlDetail.Controls.Add(Me.Panel4)
        Me.PnlDetail.Controls.Add(Me.Panel5)
        Me.PnlDetail.Controls.Add(Me.Panel6)
        Me.PnlDetail.Location = New System.Drawing.Point(370, 76)
        Me.PnlDetail.Name = "PnlDetail"
        Me.PnlDetail.Size = New System.Drawing.Size(200, 173)
        Me.PnlDetail.TabIndex = 32
        Me.PnlDetail.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lbltype)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 28)
        Me.Panel3.TabIndex = 0
        '
        'lbltype
        '
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.Location = New System.Drawing.Point(3, 4)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(51, 16)
        Me.lbltype.TabIndex = 27
        Me.lbltype.Text = "Amount"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CmbWallet)
        Me.Panel4.Controls.Add(Me.lblDetail)
        Me.Panel4.Controls.Add(Me.cmbBank)
        Me.Panel4.Controls.Add(Me.txtDetail)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 28)
        Me.Panel4.TabIndex = 1
        '
        'CmbWallet
        '
        Me.CmbWallet.Location = New System.Drawing.Point(60, 3)
        Me.CmbWallet.Name = "CmbWallet"
        Me.CmbWallet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWallet.Properties.Appearance.Options.UseFont = True
        Me.CmbWallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWallet.Size = New System.Drawing.Size(126, 22)
        Me.CmbWallet.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Appearance.Options.UseFont = True
        Me.lblDetail.Location = New System.Drawing.Point(3, 5)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(37, 16)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "Detail"
        '
        'cmbBank
        '
        Me.cmbBank.Location = New System.Drawing.Point(60, 3)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Size = New System.Drawing.Size(108, 22)
        Me.cmbBank.TabIndex = 1
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(60, 3)
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(108, 20)
        Me.txtDetail.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtTraID)
        Me.Panel5.Controls.Add(Me.lblTraID)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 71)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 28)
        Me.Panel5.TabIndex = 2
        '
        'txtTraID
        '
        Me.txtTraID.Location = New System.Drawing.Point(60, 4)
        Me.txtTraID.Name = "txtTraID"
        Me.txtTraID.Properties.Mask.EditMask = "d"
        Me.txtTraID.Size = New System.Drawing.Size(126, 20)
        Me.txtTraID.TabIndex = 0
        '
        'lblTraID
        '
        Me.lblTraID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraID.Appearance.Options.UseFont = True
        Me.lblTraID.Location = New System.Drawing.Point(3, 5)
        Me.lblTraID.Name = "lblTraID"
        Me.lblTraID.Size = New System.Drawing.Size(43, 16)
        Me.lblTraID.TabIndex = 6
        Me.lblTraID.Text = "Tra. ID"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblAmt)
        Me.Panel6.Controls.Add(Me.txtAmount)
        Me.Panel6.Controls.Add(Me.SimpleButton16)
        Me.Panel6.Controls.Add(Me.btn_ok)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 105)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 65)
        Me.Panel6.TabIndex = 31
        '
        'lblAmt
        '
        Me.lblAmt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt.Appearance.Options.UseFont = True
        Me.lblAmt.Location = New System.Drawing.Point(3, 5)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(51, 16)
        Me.lblAmt.TabIndex = 7
        Me.lblAmt.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(60, 4)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.EditMask = "N2"
        Me.txtAmount.Size = New System.Drawing.Size(126, 20)
        Me.txtAmount.TabIndex = 0
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(9, 30)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Close"
        '
        'btn_ok
        '
        Me.btn_ok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Appearance.Options.UseFont = True
        Me.btn_ok.Location = New System.Drawing.Point(87, 30)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(73, 28)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "Ok"
        '
        'GridControl4
        '
        Me.GridControl4.Location = New System.Drawing.Point(134, 37)
        Me.GridControl4.MainView = Me.GridView6
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RBtnDelete})
        Me.GridControl4.Size = New System.Drawing.Size(674, 269)
        Me.GridControl4.TabIndex = 28
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.GroupRow.Options.UseFont = True
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView6.Appearance.Row.Options.UseFont = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Col_Type, Me.Col_Detail, Me.Col_T_ID, Me.Col_Amount, Me.Col_User_ID, Me.Col_Company_Code, Me.GridColumn18})
        Me.GridView6.GridControl = Me.GridControl4
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowIndicator = False
        '
        'Col_Type
        '
        Me.Col_Type.Caption = "Type"
        Me.Col_Type.FieldName = "PayType"
        Me.Col_Type.Name = "Col_Type"
        Me.Col_Type.OptionsColumn.AllowEdit = False
        Me.Col_Type.OptionsColumn.AllowFocus = False
        Me.Col_Type.Visible = True
        Me.Col_Type.VisibleIndex = 0
        '
        'Col_Detail
        '
        Me.Col_Detail.Caption = "Detail"
        Me.Col_Detail.FieldName = "Detail"
        Me.Col_Detail.Name = "Col_Detail"
        Me.Col_Detail.OptionsColumn.AllowEdit = False
        Me.Col_Detail.OptionsColumn.AllowFocus = False
        Me.Col_Detail.Visible = True
        Me.Col_Detail.VisibleIndex = 1
        '
        'Col_T_ID
        '
        Me.Col_T_ID.Caption = "Tra. ID"
        Me.Col_T_ID.FieldName = "Tra_ID"
        Me.Col_T_ID.Name = "Col_T_ID"
        Me.Col_T_ID.OptionsColumn.AllowEdit = False
        Me.Col_T_ID.OptionsColumn.AllowFocus = False
        Me.Col_T_ID.Visible = True
        Me.Col_T_ID.VisibleIndex = 2
        '
        'Col_Amount
        '
        Me.Col_Amount.Caption = "Amount"
        Me.Col_Amount.DisplayFormat.FormatString = "N2"
        Me.Col_Amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Col_Amount.FieldName = "Amount"
        Me.Col_Amount.Name = "Col_Amount"
        Me.Col_Amount.OptionsColumn.AllowEdit = False
        Me.Col_Amount.OptionsColumn.AllowFocus = False
        Me.Col_Amount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "SUM={0:0.##}")})
        Me.Col_Amount.Visible = True
        Me.Col_Amount.VisibleIndex = 3
        '
        'Col_User_ID
        '
        Me.Col_User_ID.Caption = "User_ID"
        Me.Col_User_ID.FieldName = "User_ID"
        Me.Col_User_ID.Name = "Col_User_ID"
        Me.Col_User_ID.OptionsColumn.AllowEdit = False
        Me.Col_User_ID.OptionsColumn.AllowFocus = False
        '
        'Col_Company_Code
        '
        Me.Col_Company_Code.Caption = "Company_Code"
        Me.Col_Company_Code.FieldName = "Company_Code"
        Me.Col_Company_Code.Name = "Col_Company_Code"
        Me.Col_Company_Code.OptionsColumn.AllowEdit = False
        Me.Col_Company_Code.OptionsColumn.AllowFocus = False
        '
        'GridColumn18
        '
        Me.GridColumn18.ColumnEdit = Me.RBtnDelete
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'RBtnDelete
        '
        Me.RBtnDelete.AutoHeight = False
        Me.RBtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteItem, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RBtnDelete.Name = "RBtnDelete"
        Me.RBtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btn_Close
        '
        Me.btn_Close.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Appearance.Options.UseFont = True
        Me.btn_Close.Location = New System.Drawing.Point(590, 311)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(106, 29)
        Me.btn_Close.TabIndex = 8
        Me.btn_Close.Text = "Close"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Enabled = False
        Me.SimpleButton4.Location = New System.Drawing.Point(703, 311)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(106, 29)
        Me.SimpleButton4.TabIndex = 9
        Me.SimpleButton4.Text = "Submit"
        '
        'btn_LAYOFF
        '
        Me.btn_LAYOFF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LAYOFF.Appearance.Options.UseFont = True
        Me.btn_LAYOFF.Location = New System.Drawing.Point(13, 273)
        Me.btn_LAYOFF.Name = "btn_LAYOFF"
        Me.btn_LAYOFF.Size = New System.Drawing.Size(113, 36)
        Me.btn_LAYOFF.TabIndex = 7
        Me.btn_LAYOFF.Text = "Lay OFF"
        '
        'btn_OnAC
        '
        Me.btn_OnAC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OnAC.Appearance.Options.UseFont = True
        Me.btn_OnAC.Location = New System.Drawing.Point(13, 234)
        Me.btn_OnAC.Name = "btn_OnAC"
        Me.btn_OnAC.Size = New System.Drawing.Size(113, 36)
        Me.btn_OnAC.TabIndex = 6
        Me.btn_OnAC.Text = "ON A/C"
        '
        'btn_DebitCard
        '
        Me.btn_DebitCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DebitCard.Appearance.Options.UseFont = True
        Me.btn_DebitCard.Location = New System.Drawing.Point(13, 195)
        Me.btn_DebitCard.Name = "btn_DebitCard"
        Me.btn_DebitCard.Size = New System.Drawing.Size(113, 36)
        Me.btn_DebitCard.TabIndex = 5
        Me.btn_DebitCard.Text = "Debit Card"
        '
        'Btn_Wallet
        '
        Me.Btn_Wallet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Wallet.Appearance.Options.UseFont = True
        Me.Btn_Wallet.Location = New System.Drawing.Point(13, 116)
        Me.Btn_Wallet.Name = "Btn_Wallet"
        Me.Btn_Wallet.Size = New System.Drawing.Size(113, 36)
        Me.Btn_Wallet.TabIndex = 3
        Me.Btn_Wallet.Text = "Wallet"
        '
        'btn_CreditCard
        '
        Me.btn_CreditCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CreditCard.Appearance.Options.UseFont = True
        Me.btn_CreditCard.Location = New System.Drawing.Point(13, 155)
        Me.btn_CreditCard.Name = "btn_CreditCard"
        Me.btn_CreditCard.Size = New System.Drawing.Size(113, 36)
        Me.btn_CreditCard.TabIndex = 4
        Me.btn_CreditCard.Text = "Credit Card"
        '
        'btn_Cash
        '
        Me.btn_Cash.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cash.Appearance.Options.UseFont = True
        Me.btn_Cash.Location = New System.Drawing.Point(13, 37)
        Me.btn_Cash.Name = "btn_Cash"
        Me.btn_Cash.Size = New System.Drawing.Size(113, 36)
        Me.btn_Cash.TabIndex = 1
        Me.btn_Cash.Text = "Cash"
        '
        'btn_Cheque
        '
        Me.btn_Cheque.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cheque.Appearance.Options.UseFont = True
        Me.btn_Cheque.Location = New System.Drawing.Point(13, 76)
        Me.btn_Cheque.Name = "btn_Cheque"
        Me.btn_Cheque.Size = New System.Drawing.Size(113, 36)
        Me.btn_Cheque.TabIndex = 2
        Me.btn_Cheque.Text = "Cheque"
        '
        'lblDiscount
        '
        Me.lblDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblDiscount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDiscount.Appearance.Options.UseFont = True
        Me.lblDiscount.Appearance.Options.UseForeColor = True
        Me.lblDiscount.Location = New System.Drawing.Point(134, 15)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(28, 16)
        Me.lblDiscount.TabIndex = 1
        Me.lblDiscount.Text = "0.00"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(17, 15)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "DisCount"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel2.Controls.Add(Me.SimpleButton6)
        Me.Panel2.Controls.Add(Me.LabelControl13)
        Me.Panel2.Controls.Add(Me.SimpleButton15)
        Me.Panel2.Controls.Add(Me.RadioGroup2)
        Me.Panel2.Location = New System.Drawing.Point(346, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 160)
        Me.Panel2.TabIndex = 74
        Me.Panel2.Visible = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.Appearance.Options.UseBorderColor = True
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton6.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton6.Image = My.Resources.Resources.Delete
        Me.SimpleButton6.Location = New System.Drawing.Point(72, 126)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(63, 28)
        Me.SimpleButton6.TabIndex = 74
        Me.SimpleButton6.Text = "Close"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(13, 9)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl13.TabIndex = 73
        Me.LabelControl13.Text = "Paymant Mode"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.AllowFocus = False
        Me.SimpleButton15.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton15.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton15.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton15.Appearance.Options.UseBackColor = True
        Me.SimpleButton15.Appearance.Options.UseBorderColor = True
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Appearance.Options.UseForeColor = True
        Me.SimpleButton15.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton15.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton15.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton15.Image = My.Resources.Resources.edit__1_
        Me.SimpleButton15.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton15.ImageToTextIndent = 5
        Me.SimpleButton15.Location = New System.Drawing.Point(139, 126)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(63, 28)
        Me.SimpleButton15.TabIndex = 72
        Me.SimpleButton15.Text = "Ok"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroup2.EditValue = "Cash"
        Me.RadioGroup2.Location = New System.Drawing.Point(29, 39)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup2.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.RadioGroup2.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.Appearance.Options.UseForeColor = True
        Me.RadioGroup2.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Near
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Cash", "Cash"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cheque", "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Wallet", "Wallet"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Credit Card", "Credit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Debit Card", "Debit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ON A/C", "ON A/C")})
        Me.RadioGroup2.Size = New System.Drawing.Size(216, 81)
        Me.RadioGroup2.TabIndex = 71
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(963, 438)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "SaleInvoiceRecord"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "SaleInvoiceRecord"
        QueryParameter9.Name = "Parameter1"
        QueryParameter9.Type = GetType(Integer)
        QueryParameter9.ValueInfo = "0"
        QueryParameter10.Name = "Parameter2"
        QueryParameter10.Type = GetType(Date)
        QueryParameter10.ValueInfo = "1753-01-01"
        QueryParameter11.Name = "Parameter3"
        QueryParameter11.Type = GetType(String)
        QueryParameter11.ValueInfo = "0"
        QueryParameter12.Name = "Parameter4"
        QueryParameter12.Type = GetType(String)
        QueryParameter12.ValueInfo = "0"
        CustomSqlQuery1.Parameters.Add(QueryParameter9)
        CustomSqlQuery1.Parameters.Add(QueryParameter10)
        CustomSqlQuery1.Parameters.Add(QueryParameter11)
        CustomSqlQuery1.Parameters.Add(QueryParameter12)
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.EvenRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.OddRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBusinessName, Me.colInvoiceID, Me.colInvoiceDate, Me.colDueDate, Me.colBillingAddress, Me.colShippingAddress, Me.colTotalDiscount, Me.colTotalTaxable, Me.colGrandTotal, Me.colid, Me.colGroupName, Me.colCounter_Name, Me.colUser_ID, Me.colUserName, Me.colSaleInvoice_BusinessName, Me.colSaleman_Name, Me.ColIspaid, Me.GridColumn1, Me.ColTable_ID})
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleExpression3.Expression = "[ClosingStock] > 0"
        FormatConditionRuleExpression3.PredefinedName = "Green Bold Text"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        GridFormatRule4.Name = "Format1"
        FormatConditionRuleExpression4.Expression = "[ClosingStock] < 0"
        FormatConditionRuleExpression4.PredefinedName = "Red Bold Text"
        GridFormatRule4.Rule = FormatConditionRuleExpression4
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.GridControl = Me.GridControl1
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
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.OptionsColumn.AllowEdit = False
        Me.colBusinessName.OptionsColumn.AllowFocus = False
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 0
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 1
        '
        'colInvoiceDate
        '
        Me.colInvoiceDate.FieldName = "Invoice Date"
        Me.colInvoiceDate.Name = "colInvoiceDate"
        Me.colInvoiceDate.OptionsColumn.AllowEdit = False
        Me.colInvoiceDate.OptionsColumn.AllowFocus = False
        Me.colInvoiceDate.Visible = True
        Me.colInvoiceDate.VisibleIndex = 2
        '
        'colDueDate
        '
        Me.colDueDate.FieldName = "Due Date"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.OptionsColumn.AllowEdit = False
        Me.colDueDate.OptionsColumn.AllowFocus = False
        '
        'colBillingAddress
        '
        Me.colBillingAddress.FieldName = "Billing Address"
        Me.colBillingAddress.Name = "colBillingAddress"
        Me.colBillingAddress.OptionsColumn.AllowEdit = False
        Me.colBillingAddress.OptionsColumn.AllowFocus = False
        '
        'colShippingAddress
        '
        Me.colShippingAddress.FieldName = "Shipping Address"
        Me.colShippingAddress.Name = "colShippingAddress"
        Me.colShippingAddress.OptionsColumn.AllowEdit = False
        Me.colShippingAddress.OptionsColumn.AllowFocus = False
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.OptionsColumn.AllowEdit = False
        Me.colTotalDiscount.OptionsColumn.AllowFocus = False
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 3
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.OptionsColumn.AllowEdit = False
        Me.colTotalTaxable.OptionsColumn.AllowFocus = False
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 4
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.OptionsColumn.AllowEdit = False
        Me.colGrandTotal.OptionsColumn.AllowFocus = False
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 5
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowEdit = False
        Me.colid.OptionsColumn.AllowFocus = False
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupName.OptionsColumn.AllowFocus = False
        '
        'colCounter_Name
        '
        Me.colCounter_Name.Caption = "Counter"
        Me.colCounter_Name.FieldName = "Counter_Name"
        Me.colCounter_Name.Name = "colCounter_Name"
        Me.colCounter_Name.OptionsColumn.AllowEdit = False
        Me.colCounter_Name.OptionsColumn.AllowFocus = False
        Me.colCounter_Name.Visible = True
        Me.colCounter_Name.VisibleIndex = 6
        '
        'colUser_ID
        '
        Me.colUser_ID.FieldName = "User_ID"
        Me.colUser_ID.Name = "colUser_ID"
        Me.colUser_ID.OptionsColumn.AllowEdit = False
        Me.colUser_ID.OptionsColumn.AllowFocus = False
        '
        'colUserName
        '
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 7
        '
        'colSaleInvoice_BusinessName
        '
        Me.colSaleInvoice_BusinessName.FieldName = "Sale Invoice_Business Name"
        Me.colSaleInvoice_BusinessName.Name = "colSaleInvoice_BusinessName"
        Me.colSaleInvoice_BusinessName.OptionsColumn.AllowEdit = False
        Me.colSaleInvoice_BusinessName.OptionsColumn.AllowFocus = False
        '
        'colSaleman_Name
        '
        Me.colSaleman_Name.Caption = "Saleman Name"
        Me.colSaleman_Name.FieldName = "Saleman_Name"
        Me.colSaleman_Name.Name = "colSaleman_Name"
        Me.colSaleman_Name.OptionsColumn.AllowEdit = False
        Me.colSaleman_Name.OptionsColumn.AllowFocus = False
        Me.colSaleman_Name.Visible = True
        Me.colSaleman_Name.VisibleIndex = 8
        '
        'ColIspaid
        '
        Me.ColIspaid.Caption = "Ispaid"
        Me.ColIspaid.FieldName = "Ispaid"
        Me.ColIspaid.Name = "ColIspaid"
        Me.ColIspaid.OptionsColumn.AllowEdit = False
        Me.ColIspaid.OptionsColumn.AllowFocus = False
        Me.ColIspaid.Visible = True
        Me.ColIspaid.VisibleIndex = 9
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Paymant"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Transaction_32px, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ColTable_ID
        '
        Me.ColTable_ID.Caption = "Table_ID"
        Me.ColTable_ID.FieldName = "Table_ID"
        Me.ColTable_ID.Name = "ColTable_ID"
        Me.ColTable_ID.OptionsColumn.AllowEdit = False
        Me.ColTable_ID.OptionsColumn.AllowFocus = False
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
        'Sale_InvoiceTableAdapter
        '
        Me.Sale_InvoiceTableAdapter.ClearBeforeFill = True
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'FrmSaleRecord_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 526)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSaleRecord_Print"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Sale Invoice Record"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sale_InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPaymentOption.ResumeLayout(False)
        Me.PnlPaymentOption.PerformLayout()
        Me.PnlDetail.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
