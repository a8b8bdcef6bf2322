Partial Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Quotation1))
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.QuotationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.ReferenceTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.AdvanceTextEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.MemoExEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.MemoExEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAdvance = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBarcode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem3 = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Quotation_ListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhsn_sac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.col1rate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1discount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RebtnDiscount = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESSAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcompanycode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colLastQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ItemTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.WindowsUIButtonPanel1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.buttonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel3 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel4 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage5 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.txtDis = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBillAmt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.FlyoutPanel3 = New DevExpress.Utils.FlyoutPanel()
        Me.TabPane2 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel5 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel6 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage6 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.WindowsUIButtonPanel7 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.QuotationTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.QuotationTableAdapter()
        Me.Quotation_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Quotation_ListTableAdapter()
        Me.Sale_Invoice_Item_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvanceTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAdvance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quotation_ListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RebtnDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage3.SuspendLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage4.SuspendLayout()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage5.SuspendLayout()
        CType(Me.txtDis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanelControl1.SuspendLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel3.SuspendLayout()
        CType(Me.TabPane2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane2.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage6.SuspendLayout()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DateEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.ReferenceTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DateEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit6)
        Me.DataLayoutControl1.Controls.Add(Me.AdvanceTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TxtBarcode)
        Me.DataLayoutControl1.DataSource = Me.QuotationBindingSource
        Me.DataLayoutControl1.Location = New System.Drawing.Point(4, 151)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(606, 345, 450, 400)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(919, 142)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Quotation ID", True))
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(118, 36)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(337, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 4
        '
        'QuotationBindingSource
        '
        Me.QuotationBindingSource.DataMember = "Quotation"
        Me.QuotationBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Quotation Date", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(118, 86)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(128, 20)
        Me.DateEdit1.StyleController = Me.DataLayoutControl1
        Me.DateEdit1.TabIndex = 5
        '
        'ReferenceTextEdit
        '
        Me.ReferenceTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Reference", True))
        Me.ReferenceTextEdit.Location = New System.Drawing.Point(565, 12)
        Me.ReferenceTextEdit.Name = "ReferenceTextEdit"
        Me.ReferenceTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ReferenceTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ReferenceTextEdit.Size = New System.Drawing.Size(342, 20)
        Me.ReferenceTextEdit.StyleController = Me.DataLayoutControl1
        Me.ReferenceTextEdit.TabIndex = 6
        '
        'DateEdit2
        '
        Me.DateEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Due Date", True))
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(319, 86)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("DateEdit2.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(136, 22)
        Me.DateEdit2.StyleController = Me.DataLayoutControl1
        Me.DateEdit2.TabIndex = 7
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Eco_ Ope_ GSTTin", True))
        Me.TextEdit5.Location = New System.Drawing.Point(808, 86)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Size = New System.Drawing.Size(99, 20)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 12
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Eco_ Merchant Id", True))
        Me.TextEdit6.Location = New System.Drawing.Point(565, 86)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Size = New System.Drawing.Size(133, 20)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 13
        '
        'AdvanceTextEdit
        '
        Me.AdvanceTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Advance", True))
        Me.AdvanceTextEdit.Location = New System.Drawing.Point(565, 36)
        Me.AdvanceTextEdit.Name = "AdvanceTextEdit"
        Me.AdvanceTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AdvanceTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AdvanceTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AdvanceTextEdit.Properties.Items.AddRange(New Object() {"None", "Reverse Changes", "TDS", "TSC"})
        Me.AdvanceTextEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AdvanceTextEdit.Size = New System.Drawing.Size(342, 20)
        Me.AdvanceTextEdit.StyleController = Me.DataLayoutControl1
        Me.AdvanceTextEdit.TabIndex = 11
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Shipping Address", True))
        Me.TextEdit4.Location = New System.Drawing.Point(118, 60)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit4.Size = New System.Drawing.Size(337, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 10
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Billing Address", True))
        Me.TextEdit3.Location = New System.Drawing.Point(565, 60)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("TextEdit3.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.TextEdit3.Size = New System.Drawing.Size(342, 22)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 9
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QuotationBindingSource, "Business Name", True))
        Me.TextEdit2.Location = New System.Drawing.Point(118, 12)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User Name", "User Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.TextEdit2.Properties.ContextImage = My.Resources.Resources.ContactPictureMenu1
        Me.TextEdit2.Properties.DataSource = Me.BusinessBindingSource
        Me.TextEdit2.Properties.DisplayMember = "Business Name"
        Me.TextEdit2.Properties.NullText = ""
        Me.TextEdit2.Properties.ValueMember = "id"
        Me.TextEdit2.Size = New System.Drawing.Size(337, 20)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit2, ConditionValidationRule1)
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TxtBarcode
        '
        Me.TxtBarcode.Location = New System.Drawing.Point(118, 110)
        Me.TxtBarcode.Name = "TxtBarcode"
        Me.TxtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBarcode.Properties.Appearance.Options.UseFont = True
        Me.TxtBarcode.Size = New System.Drawing.Size(789, 20)
        Me.TxtBarcode.StyleController = Me.DataLayoutControl1
        Me.TxtBarcode.TabIndex = 6
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.ItemForBarcode})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(919, 142)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.ItemForReference, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.LayoutControlItem4, Me.ItemForAdvance})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(899, 98)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "ItemForInvoice ID"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(447, 24)
        Me.LayoutControlItem1.Text = "Quotation No"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(103, 14)
        '
        'ItemForReference
        '
        Me.ItemForReference.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForReference.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForReference.Control = Me.ReferenceTextEdit
        Me.ItemForReference.Location = New System.Drawing.Point(447, 0)
        Me.ItemForReference.Name = "ItemForReference"
        Me.ItemForReference.Size = New System.Drawing.Size(452, 24)
        Me.ItemForReference.Text = "Reference"
        Me.ItemForReference.TextSize = New System.Drawing.Size(103, 14)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.TextEdit3
        Me.LayoutControlItem5.Location = New System.Drawing.Point(447, 48)
        Me.LayoutControlItem5.Name = "ItemForBilling Address"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(452, 26)
        Me.LayoutControlItem5.Text = "Billing Address"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(103, 14)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.TextEdit4
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem6.Name = "ItemForShipping Address"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(447, 26)
        Me.LayoutControlItem6.Text = "Ship To"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(103, 14)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.DateEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem2.Name = "ItemForInvoice Date"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(238, 24)
        Me.LayoutControlItem2.Text = "Quotation Date"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(103, 14)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.DateEdit2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(238, 74)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 24)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(148, 24)
        Me.LayoutControlItem3.Name = "ItemForDue Date"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(209, 24)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "Due Date   "
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(64, 14)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.TextEdit6
        Me.LayoutControlItem8.CustomizationFormText = "Eco. Merchant Id"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(447, 74)
        Me.LayoutControlItem8.Name = "ItemForEco_ Merchant Id"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(243, 24)
        Me.LayoutControlItem8.Text = "Eco. Merchant Id"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(103, 14)
        Me.LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.TextEdit5
        Me.LayoutControlItem7.CustomizationFormText = "Eco. Ope. GST Tin"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(690, 74)
        Me.LayoutControlItem7.Name = "ItemForEco_ Ope_ GSTTin"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(209, 24)
        Me.LayoutControlItem7.Text = "Eco. Ope. GST Tin"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(103, 14)
        Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.TextEdit2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "ItemForBusiness Name"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(447, 24)
        Me.LayoutControlItem4.Text = "Business Name"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(103, 14)
        '
        'ItemForAdvance
        '
        Me.ItemForAdvance.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAdvance.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAdvance.Control = Me.AdvanceTextEdit
        Me.ItemForAdvance.Location = New System.Drawing.Point(447, 24)
        Me.ItemForAdvance.Name = "ItemForAdvance"
        Me.ItemForAdvance.Size = New System.Drawing.Size(452, 24)
        Me.ItemForAdvance.Text = "Advance"
        Me.ItemForAdvance.TextSize = New System.Drawing.Size(103, 14)
        '
        'ItemForBarcode
        '
        Me.ItemForBarcode.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForBarcode.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForBarcode.Control = Me.TxtBarcode
        Me.ItemForBarcode.CustomizationFormText = "Barcode"
        Me.ItemForBarcode.Location = New System.Drawing.Point(0, 98)
        Me.ItemForBarcode.Name = "ItemForBarcode"
        Me.ItemForBarcode.Size = New System.Drawing.Size(899, 24)
        Me.ItemForBarcode.Text = "Barcode"
        Me.ItemForBarcode.TextSize = New System.Drawing.Size(103, 14)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Orange
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarCheckItem1, Me.BarCheckItem2, Me.BarCheckItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 15
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(926, 143)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Save"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "GST-Tin"
        Me.BarButtonItem2.Enabled = False
        Me.BarButtonItem2.Id = 3
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Role"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 4
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Business"
        Me.BarButtonItem5.Id = 6
        Me.BarButtonItem5.ImageOptions.Image = My.Resources.Resources.ShowMembersPage1
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item"
        Me.BarButtonItem6.Id = 7
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Fixed Item Left"
        Me.BarCheckItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem1.Id = 12
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "Fixed Total Right"
        Me.BarCheckItem2.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem2.Id = 13
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'BarCheckItem3
        '
        Me.BarCheckItem3.Caption = "Show All Columns"
        Me.BarCheckItem3.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem3.Id = 14
        Me.BarCheckItem3.Name = "BarCheckItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Quotation"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Update"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Extra"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Directs"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarCheckItem2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarCheckItem3)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Advance"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RepositoryItemCheckEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Fixed Item Left"
        Me.RepositoryItemCheckEdit1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RepositoryItemCheckEdit2.Appearance.Options.UseBackColor = True
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = "Fixed Total Right"
        Me.RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RepositoryItemCheckEdit3.Appearance.Options.UseBackColor = True
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Caption = "Show All Columns"
        Me.RepositoryItemCheckEdit3.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.Quotation_ListBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(13, 287)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoExEdit2, Me.RepositoryItemTextEdit2, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemSpinEdit1, Me.RebtnDiscount})
        Me.GridControl1.Size = New System.Drawing.Size(899, 256)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'Quotation_ListBindingSource
        '
        Me.Quotation_ListBindingSource.DataMember = "Sale Invoice Item List"
        Me.Quotation_ListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Red
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItem, Me.colDescription, Me.colType, Me.colhsn_sac, Me.colQuantity, Me.col1rate, Me.col1discount, Me.colTotalDiscount, Me.colTaxableValues, Me.colInvoiceCode, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.colcompanycode, Me.GridColumn1, Me.colLastQuantity})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colItem
        '
        Me.colItem.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colItem.FieldName = "Item"
        Me.colItem.Image = CType(resources.GetObject("colItem.Image"), System.Drawing.Image)
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.FixedWidth = True
        Me.colItem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Item", "Total: {0}")})
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 152
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = "No Item"
        Me.RepositoryItemSearchLookUpEdit1.PopupFormSize = New System.Drawing.Size(400, 200)
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "id"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.AutoExpandAllGroups = True
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowIndicator = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colDescription
        '
        Me.colDescription.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        Me.colDescription.Width = 67
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.Width = 63
        '
        'colhsn_sac
        '
        Me.colhsn_sac.ColumnEdit = Me.RepositoryItemMemoExEdit2
        Me.colhsn_sac.FieldName = "HSN/SAC"
        Me.colhsn_sac.Name = "colhsn_sac"
        Me.colhsn_sac.Width = 57
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Image = CType(resources.GetObject("colQuantity.Image"), System.Drawing.Image)
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Quantity", "{0:0.##}")})
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 2
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.ContextImage = CType(resources.GetObject("RepositoryItemSpinEdit1.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'col1rate
        '
        Me.col1rate.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.col1rate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col1rate.FieldName = "1/Rate"
        Me.col1rate.Name = "col1rate"
        Me.col1rate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "1/Rate", "₹ {0:n2}")})
        Me.col1rate.Visible = True
        Me.col1rate.VisibleIndex = 1
        '
        'col1discount
        '
        Me.col1discount.ColumnEdit = Me.RebtnDiscount
        Me.col1discount.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.col1discount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col1discount.FieldName = "1/Discount"
        Me.col1discount.Name = "col1discount"
        Me.col1discount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "1/Discount", "₹ {0}")})
        Me.col1discount.Visible = True
        Me.col1discount.VisibleIndex = 4
        '
        'RebtnDiscount
        '
        Me.RebtnDiscount.AutoHeight = False
        Me.RebtnDiscount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.RebtnDiscount.Name = "RebtnDiscount"
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colTotalDiscount.AppearanceCell.Options.UseForeColor = True
        Me.colTotalDiscount.ColumnEdit = Me.RebtnDiscount
        Me.colTotalDiscount.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotalDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Image = My.Resources.Resources.BuildingBlocksSaveHeader
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.OptionsColumn.ReadOnly = True
        Me.colTotalDiscount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Discount", "₹ {0}")})
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 5
        '
        'colTaxableValues
        '
        Me.colTaxableValues.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colTaxableValues.AppearanceCell.Options.UseForeColor = True
        Me.colTaxableValues.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTaxableValues.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        Me.colTaxableValues.OptionsColumn.AllowEdit = False
        Me.colTaxableValues.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Taxable Values", "₹ {0}")})
        Me.colTaxableValues.Visible = True
        Me.colTaxableValues.VisibleIndex = 6
        '
        'colInvoiceCode
        '
        Me.colInvoiceCode.FieldName = "Quotation ID"
        Me.colInvoiceCode.Name = "colInvoiceCode"
        '
        'colCGST
        '
        Me.colCGST.DisplayFormat.FormatString = "{0} %"
        Me.colCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        Me.colCGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST", "{0} %")})
        Me.colCGST.Visible = True
        Me.colCGST.VisibleIndex = 7
        '
        'colCGSTAmt_
        '
        Me.colCGSTAmt_.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colCGSTAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colCGSTAmt_.Caption = "CGST Amt."
        Me.colCGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        Me.colCGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colCGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST Amt_", "₹ {0}")})
        Me.colCGSTAmt_.Visible = True
        Me.colCGSTAmt_.VisibleIndex = 8
        '
        'colSGST
        '
        Me.colSGST.DisplayFormat.FormatString = "{0} %"
        Me.colSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        Me.colSGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST", "{0} %")})
        Me.colSGST.Visible = True
        Me.colSGST.VisibleIndex = 9
        '
        'colSGSTAmt_
        '
        Me.colSGSTAmt_.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colSGSTAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colSGSTAmt_.Caption = "SGST Amt."
        Me.colSGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        Me.colSGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colSGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST Amt_", "₹ {0}")})
        Me.colSGSTAmt_.Visible = True
        Me.colSGSTAmt_.VisibleIndex = 10
        '
        'colIGST
        '
        Me.colIGST.DisplayFormat.FormatString = "{0} %"
        Me.colIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        Me.colIGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST", "{0} %")})
        Me.colIGST.Visible = True
        Me.colIGST.VisibleIndex = 11
        '
        'colIGSTAmt_
        '
        Me.colIGSTAmt_.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colIGSTAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colIGSTAmt_.Caption = "IGST Amt."
        Me.colIGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colIGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        Me.colIGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colIGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST Amt_", "₹ {0}")})
        Me.colIGSTAmt_.Visible = True
        Me.colIGSTAmt_.VisibleIndex = 12
        '
        'colCESS
        '
        Me.colCESS.DisplayFormat.FormatString = "{0} %"
        Me.colCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        Me.colCESS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS", "{0} %")})
        Me.colCESS.Visible = True
        Me.colCESS.VisibleIndex = 13
        '
        'colCESSAmt_
        '
        Me.colCESSAmt_.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colCESSAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colCESSAmt_.Caption = "CESS Amt."
        Me.colCESSAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCESSAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        Me.colCESSAmt_.OptionsColumn.AllowEdit = False
        Me.colCESSAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS Amt_", "₹ {0}")})
        Me.colCESSAmt_.Visible = True
        Me.colCESSAmt_.VisibleIndex = 14
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colTotalAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colTotalAmt_.Caption = "Total Amt."
        Me.colTotalAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotalAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Amt_", "₹ {0}")})
        Me.colTotalAmt_.Visible = True
        Me.colTotalAmt_.VisibleIndex = 15
        '
        'colcompanycode
        '
        Me.colcompanycode.FieldName = "Company Code"
        Me.colcompanycode.Name = "colcompanycode"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Reverse"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 16
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colLastQuantity
        '
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Item Name", "Item Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.ContextImage = CType(resources.GetObject("RepositoryItemLookUpEdit1.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No Items"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.ContextImage = CType(resources.GetObject("RepositoryItemTextEdit2.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'WindowsUIButtonPanel1
        '
        Me.WindowsUIButtonPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindowsUIButtonPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WindowsUIButtonPanel1.ButtonBackgroundImages = Me.buttonImages
        Me.WindowsUIButtonPanel1.ButtonInterval = 8
        Me.WindowsUIButtonPanel1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "New Item", True, -1, True, Nothing, True, False, True, Nothing, "new", -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "Delete Item", True, -1, True, Nothing, True, False, True, Nothing, "delete", -1, False, False)})
        Me.WindowsUIButtonPanel1.ContentAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.WindowsUIButtonPanel1.ForeColor = System.Drawing.Color.DimGray
        Me.WindowsUIButtonPanel1.Location = New System.Drawing.Point(844, 552)
        Me.WindowsUIButtonPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.WindowsUIButtonPanel1.Name = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.Size = New System.Drawing.Size(67, 34)
        Me.WindowsUIButtonPanel1.TabIndex = 5
        Me.WindowsUIButtonPanel1.Text = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.WrapButtons = True
        '
        'buttonImages
        '
        Me.buttonImages.ImageStream = CType(resources.GetObject("buttonImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.buttonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.buttonImages.Images.SetKeyName(0, "glyph-backg-normal.png")
        Me.buttonImages.Images.SetKeyName(1, "glyph-backg-hover.png")
        Me.buttonImages.Images.SetKeyName(2, "glyph-backg-pressed.png")
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.TabPane1)
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(383, 302)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Top
        Me.FlyoutPanel1.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Top
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(207, 230)
        Me.FlyoutPanel1.TabIndex = 8
        '
        'TabPane1
        '
        Me.TabPane1.AllowTransitionAnimation = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage5)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 38)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Padding = New System.Windows.Forms.Padding(15)
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage3, Me.TabNavigationPage4, Me.TabNavigationPage5})
        Me.TabPane1.RegularSize = New System.Drawing.Size(207, 192)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage3
        Me.TabPane1.Size = New System.Drawing.Size(207, 192)
        Me.TabPane1.TabIndex = 0
        Me.TabPane1.Text = "TabPane1"
        Me.TabPane1.TransitionAnimationProperties.FrameInterval = 5000
        Me.TabPane1.TransitionType = DevExpress.Utils.Animation.Transitions.OverFlipHorizontal
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "Reverse"
        Me.TabNavigationPage3.Controls.Add(Me.WindowsUIButtonPanel3)
        Me.TabNavigationPage3.Controls.Add(Me.TextEdit7)
        Me.TabNavigationPage3.Controls.Add(Me.LabelControl2)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(189, 147)
        '
        'WindowsUIButtonPanel3
        '
        Me.WindowsUIButtonPanel3.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel3.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel3.Location = New System.Drawing.Point(8, 47)
        Me.WindowsUIButtonPanel3.Name = "WindowsUIButtonPanel3"
        Me.WindowsUIButtonPanel3.Size = New System.Drawing.Size(56, 50)
        Me.WindowsUIButtonPanel3.TabIndex = 13
        Me.WindowsUIButtonPanel3.Text = "WindowsUIButtonPanel3"
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit7.MenuManager = Me.RibbonControl1
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Size = New System.Drawing.Size(176, 20)
        Me.TextEdit7.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Bill Amount"
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "Fix Quantity"
        Me.TabNavigationPage4.Controls.Add(Me.WindowsUIButtonPanel4)
        Me.TabNavigationPage4.Controls.Add(Me.TextEdit9)
        Me.TabNavigationPage4.Controls.Add(Me.LabelControl4)
        Me.TabNavigationPage4.Controls.Add(Me.TextEdit8)
        Me.TabNavigationPage4.Controls.Add(Me.LabelControl3)
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(189, 147)
        '
        'WindowsUIButtonPanel4
        '
        Me.WindowsUIButtonPanel4.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel4.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel4.Location = New System.Drawing.Point(65, 91)
        Me.WindowsUIButtonPanel4.Name = "WindowsUIButtonPanel4"
        Me.WindowsUIButtonPanel4.Size = New System.Drawing.Size(56, 50)
        Me.WindowsUIButtonPanel4.TabIndex = 13
        Me.WindowsUIButtonPanel4.Text = "WindowsUIButtonPanel4"
        '
        'TextEdit9
        '
        Me.TextEdit9.Location = New System.Drawing.Point(3, 67)
        Me.TextEdit9.MenuManager = Me.RibbonControl1
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit9.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(3, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Quantity"
        '
        'TextEdit8
        '
        Me.TextEdit8.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit8.MenuManager = Me.RibbonControl1
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit8.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Bill Amount"
        '
        'TabNavigationPage5
        '
        Me.TabNavigationPage5.Caption = "1 Quantity"
        Me.TabNavigationPage5.Controls.Add(Me.WindowsUIButtonPanel2)
        Me.TabNavigationPage5.Controls.Add(Me.txtDis)
        Me.TabNavigationPage5.Controls.Add(Me.LabelControl7)
        Me.TabNavigationPage5.Controls.Add(Me.txtRate)
        Me.TabNavigationPage5.Controls.Add(Me.LabelControl5)
        Me.TabNavigationPage5.Controls.Add(Me.txtBillAmt)
        Me.TabNavigationPage5.Controls.Add(Me.LabelControl6)
        Me.TabNavigationPage5.Name = "TabNavigationPage5"
        Me.TabNavigationPage5.Size = New System.Drawing.Size(189, 148)
        '
        'WindowsUIButtonPanel2
        '
        Me.WindowsUIButtonPanel2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel2.Location = New System.Drawing.Point(112, 87)
        Me.WindowsUIButtonPanel2.Name = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.Size = New System.Drawing.Size(47, 47)
        Me.WindowsUIButtonPanel2.TabIndex = 12
        Me.WindowsUIButtonPanel2.Text = "WindowsUIButtonPanel2"
        '
        'txtDis
        '
        Me.txtDis.Location = New System.Drawing.Point(3, 109)
        Me.txtDis.MenuManager = Me.RibbonControl1
        Me.txtDis.Name = "txtDis"
        Me.txtDis.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtDis.Properties.Appearance.Options.UseFont = True
        Me.txtDis.Size = New System.Drawing.Size(100, 20)
        Me.txtDis.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(3, 90)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Discount"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(3, 63)
        Me.txtRate.MenuManager = Me.RibbonControl1
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtRate.Properties.Appearance.Options.UseFont = True
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 45)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Rate"
        '
        'txtBillAmt
        '
        Me.txtBillAmt.Location = New System.Drawing.Point(3, 20)
        Me.txtBillAmt.MenuManager = Me.RibbonControl1
        Me.txtBillAmt.Name = "txtBillAmt"
        Me.txtBillAmt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtBillAmt.Properties.Appearance.Options.UseFont = True
        Me.txtBillAmt.Size = New System.Drawing.Size(100, 20)
        Me.txtBillAmt.TabIndex = 7
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Bill Amount"
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 10, 5, 8)
        Me.LabelControl1.Size = New System.Drawing.Size(90, 38)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = " Reverse"
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(588, 81)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Right
        Me.FlyoutPanel2.OptionsButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.Utils.PeekFormButton("Save", CType(resources.GetObject("FlyoutPanel2.OptionsButtonPanel.Buttons"), System.Drawing.Image))})
        Me.FlyoutPanel2.OwnerControl = Me
        Me.FlyoutPanel2.Size = New System.Drawing.Size(182, 55)
        Me.FlyoutPanel2.TabIndex = 10
        '
        'FlyoutPanelControl1
        '
        Me.FlyoutPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FlyoutPanelControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.FlyoutPanelControl1.Controls.Add(Me.SpinEdit1)
        Me.FlyoutPanelControl1.Controls.Add(Me.LabelControl8)
        Me.FlyoutPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl1.FlyoutPanel = Me.FlyoutPanel2
        Me.FlyoutPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl1.Name = "FlyoutPanelControl1"
        Me.FlyoutPanelControl1.Size = New System.Drawing.Size(182, 55)
        Me.FlyoutPanelControl1.TabIndex = 0
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "Day"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(97, 24)
        Me.ComboBoxEdit1.MenuManager = Me.RibbonControl1
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Day", "Month", "Year"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(79, 20)
        Me.ComboBoxEdit1.TabIndex = 2
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(5, 24)
        Me.SpinEdit1.MenuManager = Me.RibbonControl1
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.IsFloatValue = False
        Me.SpinEdit1.Properties.Mask.EditMask = "N00"
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {365, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(86, 20)
        Me.SpinEdit1.TabIndex = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "After"
        '
        'FlyoutPanel3
        '
        Me.FlyoutPanel3.Controls.Add(Me.TabPane2)
        Me.FlyoutPanel3.Controls.Add(Me.LabelControl15)
        Me.FlyoutPanel3.Location = New System.Drawing.Point(37, 296)
        Me.FlyoutPanel3.Name = "FlyoutPanel3"
        Me.FlyoutPanel3.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Top
        Me.FlyoutPanel3.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Top
        Me.FlyoutPanel3.OwnerControl = Me
        Me.FlyoutPanel3.Size = New System.Drawing.Size(343, 154)
        Me.FlyoutPanel3.TabIndex = 12
        '
        'TabPane2
        '
        Me.TabPane2.AllowHtmlDraw = True
        Me.TabPane2.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane2.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane2.Controls.Add(Me.TabNavigationPage6)
        Me.TabPane2.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabPane2.Location = New System.Drawing.Point(0, 38)
        Me.TabPane2.Name = "TabPane2"
        Me.TabPane2.Padding = New System.Windows.Forms.Padding(15)
        Me.TabPane2.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2, Me.TabNavigationPage6})
        Me.TabPane2.RegularSize = New System.Drawing.Size(340, 116)
        Me.TabPane2.SelectedPage = Me.TabNavigationPage1
        Me.TabPane2.Size = New System.Drawing.Size(340, 116)
        Me.TabPane2.TabIndex = 0
        Me.TabPane2.Text = "TabPane2"
        Me.TabPane2.TransitionAnimationProperties.FrameInterval = 5000
        Me.TabPane2.TransitionType = DevExpress.Utils.Animation.Transitions.OverFlipHorizontal
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.AllowTouchScroll = True
        Me.TabNavigationPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage1.Appearance.Options.UseFont = True
        Me.TabNavigationPage1.Caption = " Dis Forward ( % ) "
        Me.TabNavigationPage1.Controls.Add(Me.WindowsUIButtonPanel5)
        Me.TabNavigationPage1.Controls.Add(Me.TextEdit13)
        Me.TabNavigationPage1.Controls.Add(Me.LabelControl9)
        Me.TabNavigationPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(322, 71)
        '
        'WindowsUIButtonPanel5
        '
        Me.WindowsUIButtonPanel5.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel5.Location = New System.Drawing.Point(138, 8)
        Me.WindowsUIButtonPanel5.Name = "WindowsUIButtonPanel5"
        Me.WindowsUIButtonPanel5.Size = New System.Drawing.Size(46, 40)
        Me.WindowsUIButtonPanel5.TabIndex = 13
        Me.WindowsUIButtonPanel5.Text = "WindowsUIButtonPanel5"
        '
        'TextEdit13
        '
        Me.TextEdit13.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit13.MenuManager = Me.RibbonControl1
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit13.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Discount (%)"
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabNavigationPage2.Appearance.Options.UseFont = True
        Me.TabNavigationPage2.Caption = "Dis Reverse ( % )"
        Me.TabNavigationPage2.Controls.Add(Me.WindowsUIButtonPanel6)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit14)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl11)
        Me.TabNavigationPage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(322, 72)
        '
        'WindowsUIButtonPanel6
        '
        Me.WindowsUIButtonPanel6.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel6.Location = New System.Drawing.Point(134, 8)
        Me.WindowsUIButtonPanel6.Name = "WindowsUIButtonPanel6"
        Me.WindowsUIButtonPanel6.Size = New System.Drawing.Size(56, 40)
        Me.WindowsUIButtonPanel6.TabIndex = 13
        Me.WindowsUIButtonPanel6.Text = "WindowsUIButtonPanel6"
        '
        'TextEdit14
        '
        Me.TextEdit14.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit14.MenuManager = Me.RibbonControl1
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit14.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "Discount (%)"
        '
        'TabNavigationPage6
        '
        Me.TabNavigationPage6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabNavigationPage6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.TabNavigationPage6.Appearance.Options.UseFont = True
        Me.TabNavigationPage6.Caption = "Dis Reverse ( Rs. )"
        Me.TabNavigationPage6.Controls.Add(Me.WindowsUIButtonPanel7)
        Me.TabNavigationPage6.Controls.Add(Me.TextEdit15)
        Me.TabNavigationPage6.Controls.Add(Me.LabelControl12)
        Me.TabNavigationPage6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage6.Name = "TabNavigationPage6"
        Me.TabNavigationPage6.Size = New System.Drawing.Size(322, 72)
        '
        'WindowsUIButtonPanel7
        '
        Me.WindowsUIButtonPanel7.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel7.Location = New System.Drawing.Point(141, 9)
        Me.WindowsUIButtonPanel7.Name = "WindowsUIButtonPanel7"
        Me.WindowsUIButtonPanel7.Size = New System.Drawing.Size(56, 41)
        Me.WindowsUIButtonPanel7.TabIndex = 12
        Me.WindowsUIButtonPanel7.Text = "WindowsUIButtonPanel7"
        '
        'TextEdit15
        '
        Me.TextEdit15.Location = New System.Drawing.Point(8, 22)
        Me.TextEdit15.MenuManager = Me.RibbonControl1
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit15.TabIndex = 11
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(8, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl12.TabIndex = 10
        Me.LabelControl12.Text = "Discount (Rs.)"
        '
        'LabelControl15
        '
        Me.LabelControl15.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl15.Appearance.Image = CType(resources.GetObject("LabelControl15.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.Options.UseImage = True
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl15.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Padding = New System.Windows.Forms.Padding(10, 10, 5, 8)
        Me.LabelControl15.Size = New System.Drawing.Size(91, 38)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Discount"
        '
        'QuotationTableAdapter
        '
        Me.QuotationTableAdapter.ClearBeforeFill = True
        '
        'Quotation_ListTableAdapter
        '
        Me.Quotation_ListTableAdapter.ClearBeforeFill = True
        '
        'Sale_Invoice_Item_ListTableAdapter
        '
        Me.Sale_Invoice_Item_ListTableAdapter.ClearBeforeFill = True
        '
        'Frm_Quotation1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 588)
        Me.Controls.Add(Me.FlyoutPanel3)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.WindowsUIButtonPanel1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.KeyPreview = True
        Me.Name = "Frm_Quotation1"
        Me.Ribbon = Me.RibbonControl1
        Me.Text = "Quotation"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvanceTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAdvance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quotation_ListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RebtnDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.FlyoutPanel1.PerformLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage3.ResumeLayout(False)
        Me.TabNavigationPage3.PerformLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage4.ResumeLayout(False)
        Me.TabNavigationPage4.PerformLayout()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage5.ResumeLayout(False)
        Me.TabNavigationPage5.PerformLayout()
        CType(Me.txtDis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanelControl1.ResumeLayout(False)
        Me.FlyoutPanelControl1.PerformLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel3.ResumeLayout(False)
        Me.FlyoutPanel3.PerformLayout()
        CType(Me.TabPane2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane2.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage1.PerformLayout()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage6.ResumeLayout(False)
        Me.TabNavigationPage6.PerformLayout()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
