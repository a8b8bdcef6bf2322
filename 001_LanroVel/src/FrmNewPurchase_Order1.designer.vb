Partial Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNewPurchase_Order1))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem3 = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Purchase_Invoice_OrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.ReferenceTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvanceTextEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.MemoExEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtBorcode = New DevExpress.XtraEditors.TextEdit()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarCheckItem4 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem5 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem6 = New DevExpress.XtraBars.BarCheckItem()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAdvance = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemforshippingAddress = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemforbillingAddress = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Purchase_Invoice_Order_ListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhsn_sac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.col1rate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col1discount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepBtnDiscount = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESSAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColOrder_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepbtnTotalAmt = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ItemTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.WindowsUIButtonPanel1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.buttonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrandtot = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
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
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Purchase_Invoice_OrderTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_OrderTableAdapter()
        Me.Purchase_Invoice_Order_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Order_ListTableAdapter()
        Me.Purchase_Invoice_Item_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Item_ListTableAdapter()
        Me.DrateNex_OfficeDataSet1 = New LanroVel.DrateNex_OfficeDataSet()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Invoice_OrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvanceTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBorcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAdvance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemforshippingAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemforbillingAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Invoice_Order_ListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepBtnDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepbtnTotalAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanelControl1.SuspendLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandtot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RibbonControl1
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Purple
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem2, Me.BarButtonItem5, Me.BarCheckItem1, Me.BarCheckItem2, Me.BarCheckItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 11
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(808, 146)
        'BarButtonItem1
        Me.BarButtonItem1.Caption = "Save"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem3
        Me.BarButtonItem3.Caption = "Role" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mode"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem3.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem3.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem3.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem3.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem3.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem3.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem4
        Me.BarButtonItem4.Caption = "GST-Tin"
        Me.BarButtonItem4.Enabled = False
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem4.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem4.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem4.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem4.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem2
        Me.BarButtonItem2.Caption = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Business"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.ImageOptions.Image = My.Resources.Resources.ShowMembersPage
        Me.BarButtonItem2.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem2.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem2.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem2.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem2.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem2.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem2.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem2.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem5
        Me.BarButtonItem5.Caption = "Add" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item"
        Me.BarButtonItem5.Id = 6
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem5.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem5.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem5.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem5.Name = "BarButtonItem5"
        'BarCheckItem1
        Me.BarCheckItem1.Caption = "Fixed Item Left"
        Me.BarCheckItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem1.Id = 8
        Me.BarCheckItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem1.Name = "BarCheckItem1"
        'BarCheckItem2
        Me.BarCheckItem2.Caption = "Fixed Total Right"
        Me.BarCheckItem2.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem2.Id = 9
        Me.BarCheckItem2.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem2.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem2.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem2.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem2.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem2.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem2.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem2.Name = "BarCheckItem2"
        'BarCheckItem3
        Me.BarCheckItem3.Caption = "Show All Columns"
        Me.BarCheckItem3.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem3.Id = 10
        Me.BarCheckItem3.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem3.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem3.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem3.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem3.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem3.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem3.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem3.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem3.Name = "BarCheckItem3"
        'RibbonPage1
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup5})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Purchase Order"
        'RibbonPageGroup1
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Update"
        'RibbonPageGroup2
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Standerd"
        'RibbonPageGroup3
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Extra"
        'RibbonPageGroup5
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarCheckItem2)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarCheckItem3)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Advance"
        'RepositoryItemCheckEdit1
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        'DataLayoutControl1
        Me.DataLayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DateEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.ReferenceTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DateEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.AdvanceTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.txtBorcode)
        Me.DataLayoutControl1.DataSource = Me.Purchase_Invoice_OrderBindingSource
        Me.DataLayoutControl1.Location = New System.Drawing.Point(3, 150)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(799, 145)
        Me.DataLayoutControl1.TabIndex = 1
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        'TextEdit1
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Order_ID", True))
        Me.TextEdit1.Location = New System.Drawing.Point(453, 12)
        Me.TextEdit1.MenuManager = Me.RibbonControl1
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.NullValuePrompt = "N/A"
        Me.TextEdit1.Size = New System.Drawing.Size(334, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit1, ConditionValidationRule1)
        'Purchase_Invoice_OrderBindingSource
        Me.Purchase_Invoice_OrderBindingSource.DataMember = "Purchase_Invoice_Order"
        Me.Purchase_Invoice_OrderBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        'DrateNex_OfficeDataSet
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DateEdit1
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Invoice Date", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(93, 36)
        Me.DateEdit1.MenuManager = Me.RibbonControl1
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(275, 20)
        Me.DateEdit1.StyleController = Me.DataLayoutControl1
        Me.DateEdit1.TabIndex = 1
        'ReferenceTextEdit
        Me.ReferenceTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Reference", True))
        Me.ReferenceTextEdit.Location = New System.Drawing.Point(93, 88)
        Me.ReferenceTextEdit.MenuManager = Me.RibbonControl1
        Me.ReferenceTextEdit.Name = "ReferenceTextEdit"
        Me.ReferenceTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ReferenceTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ReferenceTextEdit.Size = New System.Drawing.Size(275, 20)
        Me.ReferenceTextEdit.StyleController = Me.DataLayoutControl1
        Me.ReferenceTextEdit.TabIndex = 4
        'DateEdit2
        Me.DateEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Due Date", True))
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(453, 36)
        Me.DateEdit2.MenuManager = Me.RibbonControl1
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("DateEdit2.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(334, 22)
        Me.DateEdit2.StyleController = Me.DataLayoutControl1
        Me.DateEdit2.TabIndex = 3
        'TextEdit2
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Vendor Name", True))
        Me.TextEdit2.Location = New System.Drawing.Point(93, 12)
        Me.TextEdit2.MenuManager = Me.RibbonControl1
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.TextEdit2.Properties.ContextImage = My.Resources.Resources.ContactPictureMenu1
        Me.TextEdit2.Properties.DataSource = Me.BusinessBindingSource
        Me.TextEdit2.Properties.DisplayMember = "Business Name"
        Me.TextEdit2.Properties.NullText = ""
        Me.TextEdit2.Properties.ValueMember = "id"
        Me.TextEdit2.Size = New System.Drawing.Size(275, 20)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit2, ConditionValidationRule2)
        'BusinessBindingSource
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        'AdvanceTextEdit
        Me.AdvanceTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Advance", True))
        Me.AdvanceTextEdit.Location = New System.Drawing.Point(453, 88)
        Me.AdvanceTextEdit.MenuManager = Me.RibbonControl1
        Me.AdvanceTextEdit.Name = "AdvanceTextEdit"
        Me.AdvanceTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AdvanceTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AdvanceTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AdvanceTextEdit.Properties.Items.AddRange(New Object() {"None", "Reverse Charge"})
        Me.AdvanceTextEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AdvanceTextEdit.Size = New System.Drawing.Size(334, 20)
        Me.AdvanceTextEdit.StyleController = Me.DataLayoutControl1
        Me.AdvanceTextEdit.TabIndex = 5
        'TextEdit4
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Shipping Address", True))
        Me.TextEdit4.Location = New System.Drawing.Point(93, 60)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit4.Size = New System.Drawing.Size(275, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 10
        'TextEdit3
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Billing Address", True))
        Me.TextEdit3.Location = New System.Drawing.Point(453, 62)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("TextEdit3.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.TextEdit3.Size = New System.Drawing.Size(334, 22)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 9
        'txtBorcode
        Me.txtBorcode.Location = New System.Drawing.Point(93, 112)
        Me.txtBorcode.MenuManager = Me.RibbonControl2
        Me.txtBorcode.Name = "txtBorcode"
        Me.txtBorcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtBorcode.Properties.Appearance.Options.UseFont = True
        Me.txtBorcode.Size = New System.Drawing.Size(694, 20)
        Me.txtBorcode.StyleController = Me.DataLayoutControl1
        Me.txtBorcode.TabIndex = 6
        'RibbonControl2
        Me.RibbonControl2.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Purple
        Me.RibbonControl2.ExpandCollapseItem.Id = 0
        Me.RibbonControl2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl2.ExpandCollapseItem})
        Me.RibbonControl2.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl2.MaxItemId = 11
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.RibbonControl2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl2.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl2.Size = New System.Drawing.Size(804, 144)
        'RibbonPage2
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup6, Me.RibbonPageGroup7, Me.RibbonPageGroup8})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Purchase"
        'RibbonPageGroup4
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Update"
        'BarButtonItem6
        Me.BarButtonItem6.Caption = "Save"
        Me.BarButtonItem6.Id = 1
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem6.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem6.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem6.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'RibbonPageGroup6
        Me.RibbonPageGroup6.AllowTextClipping = False
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        Me.RibbonPageGroup6.Text = "Standerd"
        'BarButtonItem7
        Me.BarButtonItem7.Caption = "Role" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mode"
        Me.BarButtonItem7.Enabled = False
        Me.BarButtonItem7.Id = 3
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem7.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem7.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem7.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem8
        Me.BarButtonItem8.Caption = "GST-Tin"
        Me.BarButtonItem8.Enabled = False
        Me.BarButtonItem8.Id = 4
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem8.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem8.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem8.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'RibbonPageGroup7
        Me.RibbonPageGroup7.AllowTextClipping = False
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.ShowCaptionButton = False
        Me.RibbonPageGroup7.Text = "Extra"
        'BarButtonItem9
        Me.BarButtonItem9.Caption = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Business"
        Me.BarButtonItem9.Id = 5
        Me.BarButtonItem9.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem9.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem9.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem9.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        'BarButtonItem10
        Me.BarButtonItem10.Caption = "Add" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item"
        Me.BarButtonItem10.Id = 6
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem10.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem10.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem10.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem10.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarButtonItem10.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItem10.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem10.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarButtonItem10.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItem10.Name = "BarButtonItem10"
        'RibbonPageGroup8
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarCheckItem4)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarCheckItem5)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarCheckItem6)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        Me.RibbonPageGroup8.Text = "Advance"
        'BarCheckItem4
        Me.BarCheckItem4.Caption = "Fixed Item Left"
        Me.BarCheckItem4.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem4.Id = 8
        Me.BarCheckItem4.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem4.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem4.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem4.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem4.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem4.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem4.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem4.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem4.Name = "BarCheckItem4"
        'BarCheckItem5
        Me.BarCheckItem5.Caption = "Fixed Total Right"
        Me.BarCheckItem5.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem5.Id = 9
        Me.BarCheckItem5.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem5.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem5.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem5.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem5.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem5.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem5.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem5.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem5.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem5.Name = "BarCheckItem5"
        'BarCheckItem6
        Me.BarCheckItem6.Caption = "Show All Columns"
        Me.BarCheckItem6.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.BarCheckItem6.Id = 10
        Me.BarCheckItem6.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem6.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem6.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem6.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.BarCheckItem6.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarCheckItem6.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem6.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BarCheckItem6.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarCheckItem6.Name = "BarCheckItem6"
        'RepositoryItemCheckEdit2
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        'LayoutControlGroup1
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(799, 145)
        Me.LayoutControlGroup1.TextVisible = False
        'LayoutControlGroup2
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.ItemForAdvance, Me.ItemForReference, Me.ItemforshippingAddress, Me.ItemforbillingAddress})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(779, 100)
        'LayoutControlItem4
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.TextEdit2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "ItemForVendor Name"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(360, 24)
        Me.LayoutControlItem4.Text = "Supplier Name"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(78, 14)
        'LayoutControlItem2
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.DateEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "ItemForInvoice Date"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(360, 24)
        Me.LayoutControlItem2.Text = "Invoice Date"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(78, 14)
        'LayoutControlItem1
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(360, 0)
        Me.LayoutControlItem1.Name = "ItemForInvoice ID"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(419, 24)
        Me.LayoutControlItem1.Text = "Order ID"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(78, 14)
        'LayoutControlItem3
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.DateEdit2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(360, 24)
        Me.LayoutControlItem3.Name = "ItemForDue Date"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(419, 26)
        Me.LayoutControlItem3.Text = "Due Date"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(78, 14)
        'ItemForAdvance
        Me.ItemForAdvance.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAdvance.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAdvance.Control = Me.AdvanceTextEdit
        Me.ItemForAdvance.Location = New System.Drawing.Point(360, 76)
        Me.ItemForAdvance.Name = "ItemForAdvance"
        Me.ItemForAdvance.Size = New System.Drawing.Size(419, 24)
        Me.ItemForAdvance.Text = "Advance"
        Me.ItemForAdvance.TextSize = New System.Drawing.Size(78, 14)
        'ItemForReference
        Me.ItemForReference.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForReference.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForReference.Control = Me.ReferenceTextEdit
        Me.ItemForReference.Location = New System.Drawing.Point(0, 76)
        Me.ItemForReference.Name = "ItemForReference"
        Me.ItemForReference.Size = New System.Drawing.Size(360, 24)
        Me.ItemForReference.Text = "Reference"
        Me.ItemForReference.TextSize = New System.Drawing.Size(78, 14)
        'ItemforshippingAddress
        Me.ItemforshippingAddress.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemforshippingAddress.AppearanceItemCaption.Options.UseFont = True
        Me.ItemforshippingAddress.Control = Me.TextEdit4
        Me.ItemforshippingAddress.CustomizationFormText = "Ship To"
        Me.ItemforshippingAddress.Location = New System.Drawing.Point(0, 48)
        Me.ItemforshippingAddress.Name = "ItemforshippingAddress"
        Me.ItemforshippingAddress.Size = New System.Drawing.Size(360, 28)
        Me.ItemforshippingAddress.Text = "Ship To"
        Me.ItemforshippingAddress.TextSize = New System.Drawing.Size(78, 14)
        'ItemforbillingAddress
        Me.ItemforbillingAddress.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemforbillingAddress.AppearanceItemCaption.Options.UseFont = True
        Me.ItemforbillingAddress.Control = Me.TextEdit3
        Me.ItemforbillingAddress.CustomizationFormText = "Billing Address"
        Me.ItemforbillingAddress.Location = New System.Drawing.Point(360, 50)
        Me.ItemforbillingAddress.Name = "ItemforbillingAddress"
        Me.ItemforbillingAddress.Size = New System.Drawing.Size(419, 26)
        Me.ItemforbillingAddress.Text = "Billing Address"
        Me.ItemforbillingAddress.TextSize = New System.Drawing.Size(78, 14)
        'LayoutControlItem5
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.txtBorcode
        Me.LayoutControlItem5.CustomizationFormText = "Barcode"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(779, 25)
        Me.LayoutControlItem5.Text = "Barcode"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(78, 14)
        'BusinessTableAdapter
        Me.BusinessTableAdapter.ClearBeforeFill = True
        'CompanyBindingSource
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        'CompanyTableAdapter
        Me.CompanyTableAdapter.ClearBeforeFill = True
        'GridControl1
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.Purchase_Invoice_Order_ListBindingSource
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(12, 288)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemSpinEdit1, Me.RepBtnDiscount, Me.RepbtnTotalAmt})
        Me.GridControl1.Size = New System.Drawing.Size(779, 219)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        'Purchase_Invoice_Order_ListBindingSource
        Me.Purchase_Invoice_Order_ListBindingSource.DataMember = "Purchase Invoice Item List"
        Me.Purchase_Invoice_Order_ListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        'GridView1
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItem, Me.colDescription, Me.colType, Me.colhsn_sac, Me.colQuantity, Me.col1rate, Me.col1discount, Me.colTotalDiscount, Me.colTaxableValues, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.ColOrder_Id, Me.colCompanyCode, Me.colLastQuantity, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        'colItem
        Me.colItem.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colItem.FieldName = "Item"
        Me.colItem.Image = CType(resources.GetObject("colItem.Image"), System.Drawing.Image)
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.FixedWidth = True
        Me.colItem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Item", "{0:0.##}")})
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 152
        'RepositoryItemSearchLookUpEdit1
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = "No Item"
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ShowFooter = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "id"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        'ItemBindingSource
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        'RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemSearchLookUpEdit1View.FixedLineWidth = 1
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.AutoExpandAllGroups = True
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.Editable = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsFind.FindDelay = 100
        Me.RepositoryItemSearchLookUpEdit1View.OptionsFind.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsFind.ShowCloseButton = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsFind.ShowFindButton = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowIndicator = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        'colDescription
        Me.colDescription.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        'RepositoryItemMemoExEdit1
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        'colType
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        'colhsn_sac
        Me.colhsn_sac.FieldName = "HSN/SAC"
        Me.colhsn_sac.Name = "colhsn_sac"
        Me.colhsn_sac.OptionsColumn.AllowEdit = False
        'colQuantity
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Image = CType(resources.GetObject("colQuantity.Image"), System.Drawing.Image)
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Quantity", "{0:0.##}")})
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 2
        'RepositoryItemSpinEdit1
        Me.RepositoryItemSpinEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        'col1rate
        Me.col1rate.FieldName = "1/Rate"
        Me.col1rate.Name = "col1rate"
        Me.col1rate.Visible = True
        Me.col1rate.VisibleIndex = 1
        'col1discount
        Me.col1discount.ColumnEdit = Me.RepBtnDiscount
        Me.col1discount.FieldName = "1/Discount"
        Me.col1discount.Name = "col1discount"
        Me.col1discount.Visible = True
        Me.col1discount.VisibleIndex = 4
        'RepBtnDiscount
        Me.RepBtnDiscount.AutoHeight = False
        Me.RepBtnDiscount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.RepBtnDiscount.Name = "RepBtnDiscount"
        'colTotalDiscount
        Me.colTotalDiscount.ColumnEdit = Me.RepBtnDiscount
        Me.colTotalDiscount.DisplayFormat.FormatString = "{0:n2}"
        Me.colTotalDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Discount", "{0:n2}")})
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 5
        'colTaxableValues
        Me.colTaxableValues.DisplayFormat.FormatString = " {0:n2}"
        Me.colTaxableValues.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        Me.colTaxableValues.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Taxable Values", " {0:n2}")})
        Me.colTaxableValues.Visible = True
        Me.colTaxableValues.VisibleIndex = 6
        'colCGST
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        Me.colCGST.Visible = True
        Me.colCGST.VisibleIndex = 7
        'colCGSTAmt_
        Me.colCGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        Me.colCGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colCGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CGST Amt_", "₹ {0:n2}")})
        Me.colCGSTAmt_.Visible = True
        Me.colCGSTAmt_.VisibleIndex = 8
        'colSGST
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        Me.colSGST.Visible = True
        Me.colSGST.VisibleIndex = 9
        'colSGSTAmt_
        Me.colSGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        Me.colSGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colSGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SGST Amt_", "₹ {0:n2}")})
        Me.colSGSTAmt_.Visible = True
        Me.colSGSTAmt_.VisibleIndex = 10
        'colIGST
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        Me.colIGST.Visible = True
        Me.colIGST.VisibleIndex = 11
        'colIGSTAmt_
        Me.colIGSTAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colIGSTAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        Me.colIGSTAmt_.OptionsColumn.AllowEdit = False
        Me.colIGSTAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IGST Amt_", "₹ {0:n2}")})
        Me.colIGSTAmt_.Visible = True
        Me.colIGSTAmt_.VisibleIndex = 12
        'colCESS
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        Me.colCESS.Visible = True
        Me.colCESS.VisibleIndex = 13
        'colCESSAmt_
        Me.colCESSAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCESSAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        Me.colCESSAmt_.OptionsColumn.AllowEdit = False
        Me.colCESSAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CESS Amt_", "₹ {0:n2}")})
        Me.colCESSAmt_.Visible = True
        Me.colCESSAmt_.VisibleIndex = 14
        'colTotalAmt_
        Me.colTotalAmt_.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colTotalAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colTotalAmt_.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotalAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Total Amt_", "₹ {0:n2}")})
        Me.colTotalAmt_.Visible = True
        Me.colTotalAmt_.VisibleIndex = 15
        'ColOrder_Id
        Me.ColOrder_Id.FieldName = "Order_Id"
        Me.ColOrder_Id.Name = "ColOrder_Id"
        'colCompanyCode
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        'colLastQuantity
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        'GridColumn1
        Me.GridColumn1.Caption = "Reverse"
        Me.GridColumn1.ColumnEdit = Me.RepbtnTotalAmt
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 16
        'RepbtnTotalAmt
        Me.RepbtnTotalAmt.AutoHeight = False
        Me.RepbtnTotalAmt.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.RepbtnTotalAmt.Name = "RepbtnTotalAmt"
        'ItemTableAdapter
        Me.ItemTableAdapter.ClearBeforeFill = True
        'WindowsUIButtonPanel1
        Me.WindowsUIButtonPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WindowsUIButtonPanel1.ButtonBackgroundImages = Me.buttonImages
        Me.WindowsUIButtonPanel1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("new", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "New Item", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "Delete Item", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel1.Location = New System.Drawing.Point(698, 510)
        Me.WindowsUIButtonPanel1.Name = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.Size = New System.Drawing.Size(93, 39)
        Me.WindowsUIButtonPanel1.TabIndex = 2
        Me.WindowsUIButtonPanel1.Text = "WindowsUIButtonPanel1"
        'buttonImages
        Me.buttonImages.ImageStream = CType(resources.GetObject("buttonImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.buttonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.buttonImages.Images.SetKeyName(0, "glyph-backg-normal.png")
        Me.buttonImages.Images.SetKeyName(1, "glyph-backg-hover.png")
        Me.buttonImages.Images.SetKeyName(2, "glyph-backg-pressed.png")
        'DxValidationProvider1
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        'FlyoutPanel2
        Me.FlyoutPanel2.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(287, 295)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.West
        Me.FlyoutPanel2.OptionsButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.Utils.PeekFormButton("Save", CType(resources.GetObject("FlyoutPanel2.OptionsButtonPanel.Buttons"), System.Drawing.Image))})
        Me.FlyoutPanel2.OwnerControl = Me
        Me.FlyoutPanel2.Size = New System.Drawing.Size(182, 55)
        Me.FlyoutPanel2.TabIndex = 11
        'FlyoutPanelControl1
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
        'ComboBoxEdit1
        Me.ComboBoxEdit1.EditValue = "Day"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(97, 24)
        Me.ComboBoxEdit1.MenuManager = Me.RibbonControl1
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Day", "Month", "Year"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(79, 20)
        Me.ComboBoxEdit1.TabIndex = 2
        'SpinEdit1
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(5, 24)
        Me.SpinEdit1.MenuManager = Me.RibbonControl1
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.IsFloatValue = False
        Me.SpinEdit1.Properties.Mask.EditMask = "N00"
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {365, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(86, 20)
        Me.SpinEdit1.TabIndex = 1
        'LabelControl8
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "After"
        'txtGrandtot
        Me.txtGrandtot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrandtot.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Purchase_Invoice_OrderBindingSource, "Grand Total", True))
        Me.txtGrandtot.Location = New System.Drawing.Point(50, 513)
        Me.txtGrandtot.MenuManager = Me.RibbonControl1
        Me.txtGrandtot.Name = "txtGrandtot"
        Me.txtGrandtot.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandtot.Properties.Appearance.Options.UseFont = True
        Me.txtGrandtot.Size = New System.Drawing.Size(100, 20)
        Me.txtGrandtot.TabIndex = 13
        'LabelControl1
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 516)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Total"
        'FlyoutPanel3
        Me.FlyoutPanel3.Controls.Add(Me.TabPane2)
        Me.FlyoutPanel3.Controls.Add(Me.LabelControl15)
        Me.FlyoutPanel3.Location = New System.Drawing.Point(22, 273)
        Me.FlyoutPanel3.Name = "FlyoutPanel3"
        Me.FlyoutPanel3.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Bottom
        Me.FlyoutPanel3.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Bottom
        Me.FlyoutPanel3.Size = New System.Drawing.Size(343, 154)
        Me.FlyoutPanel3.TabIndex = 17
        'TabPane2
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
        Me.TabPane2.TransitionType = DevExpress.Utils.Animation.Transitions.Fade
        'TabNavigationPage1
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
        'WindowsUIButtonPanel5
        Me.WindowsUIButtonPanel5.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel5.Location = New System.Drawing.Point(138, 8)
        Me.WindowsUIButtonPanel5.Name = "WindowsUIButtonPanel5"
        Me.WindowsUIButtonPanel5.Size = New System.Drawing.Size(46, 40)
        Me.WindowsUIButtonPanel5.TabIndex = 13
        Me.WindowsUIButtonPanel5.Text = "WindowsUIButtonPanel5"
        'TextEdit13
        Me.TextEdit13.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit13.MenuManager = Me.RibbonControl1
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit13.TabIndex = 1
        'LabelControl9
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Discount (%)"
        'TabNavigationPage2
        Me.TabNavigationPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabNavigationPage2.Appearance.Options.UseFont = True
        Me.TabNavigationPage2.Caption = "Dis Reverse ( % )"
        Me.TabNavigationPage2.Controls.Add(Me.WindowsUIButtonPanel6)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit14)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl11)
        Me.TabNavigationPage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(322, 72)
        'WindowsUIButtonPanel6
        Me.WindowsUIButtonPanel6.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel6.Location = New System.Drawing.Point(134, 8)
        Me.WindowsUIButtonPanel6.Name = "WindowsUIButtonPanel6"
        Me.WindowsUIButtonPanel6.Size = New System.Drawing.Size(56, 40)
        Me.WindowsUIButtonPanel6.TabIndex = 13
        Me.WindowsUIButtonPanel6.Text = "WindowsUIButtonPanel6"
        'TextEdit14
        Me.TextEdit14.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit14.MenuManager = Me.RibbonControl1
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit14.TabIndex = 3
        'LabelControl11
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "Discount (%)"
        'TabNavigationPage6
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
        'WindowsUIButtonPanel7
        Me.WindowsUIButtonPanel7.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", My.Resources.Resources.check__1_, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel7.Location = New System.Drawing.Point(141, 9)
        Me.WindowsUIButtonPanel7.Name = "WindowsUIButtonPanel7"
        Me.WindowsUIButtonPanel7.Size = New System.Drawing.Size(56, 41)
        Me.WindowsUIButtonPanel7.TabIndex = 12
        Me.WindowsUIButtonPanel7.Text = "WindowsUIButtonPanel7"
        'TextEdit15
        Me.TextEdit15.Location = New System.Drawing.Point(8, 22)
        Me.TextEdit15.MenuManager = Me.RibbonControl1
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Size = New System.Drawing.Size(130, 20)
        Me.TextEdit15.TabIndex = 11
        'LabelControl12
        Me.LabelControl12.Location = New System.Drawing.Point(8, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl12.TabIndex = 10
        Me.LabelControl12.Text = "Discount (Rs.)"
        'LabelControl15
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
        'FlyoutPanel1
        Me.FlyoutPanel1.Controls.Add(Me.TabPane1)
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl10)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(311, 278)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Bottom
        Me.FlyoutPanel1.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Bottom
        Me.FlyoutPanel1.Size = New System.Drawing.Size(207, 230)
        Me.FlyoutPanel1.TabIndex = 18
        'TabPane1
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
        Me.TabPane1.TransitionType = DevExpress.Utils.Animation.Transitions.Fade
        'TabNavigationPage3
        Me.TabNavigationPage3.Caption = "Reverse"
        Me.TabNavigationPage3.Controls.Add(Me.WindowsUIButtonPanel3)
        Me.TabNavigationPage3.Controls.Add(Me.TextEdit7)
        Me.TabNavigationPage3.Controls.Add(Me.LabelControl2)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(189, 147)
        'WindowsUIButtonPanel3
        Me.WindowsUIButtonPanel3.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel3.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel3.Location = New System.Drawing.Point(8, 47)
        Me.WindowsUIButtonPanel3.Name = "WindowsUIButtonPanel3"
        Me.WindowsUIButtonPanel3.Size = New System.Drawing.Size(56, 50)
        Me.WindowsUIButtonPanel3.TabIndex = 13
        Me.WindowsUIButtonPanel3.Text = "WindowsUIButtonPanel3"
        'TextEdit7
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit7.MenuManager = Me.RibbonControl1
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Size = New System.Drawing.Size(176, 20)
        Me.TextEdit7.TabIndex = 1
        'LabelControl2
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Bill Amount"
        'TabNavigationPage4
        Me.TabNavigationPage4.Caption = "Fix Quantity"
        Me.TabNavigationPage4.Controls.Add(Me.WindowsUIButtonPanel4)
        Me.TabNavigationPage4.Controls.Add(Me.TextEdit9)
        Me.TabNavigationPage4.Controls.Add(Me.LabelControl4)
        Me.TabNavigationPage4.Controls.Add(Me.TextEdit8)
        Me.TabNavigationPage4.Controls.Add(Me.LabelControl3)
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(189, 148)
        'WindowsUIButtonPanel4
        Me.WindowsUIButtonPanel4.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel4.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel4.Location = New System.Drawing.Point(65, 91)
        Me.WindowsUIButtonPanel4.Name = "WindowsUIButtonPanel4"
        Me.WindowsUIButtonPanel4.Size = New System.Drawing.Size(56, 50)
        Me.WindowsUIButtonPanel4.TabIndex = 13
        Me.WindowsUIButtonPanel4.Text = "WindowsUIButtonPanel4"
        'TextEdit9
        Me.TextEdit9.Location = New System.Drawing.Point(3, 67)
        Me.TextEdit9.MenuManager = Me.RibbonControl1
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit9.TabIndex = 5
        'LabelControl4
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(3, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Quantity"
        'TextEdit8
        Me.TextEdit8.Location = New System.Drawing.Point(3, 22)
        Me.TextEdit8.MenuManager = Me.RibbonControl1
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit8.TabIndex = 3
        'LabelControl3
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Bill Amount"
        'TabNavigationPage5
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
        'WindowsUIButtonPanel2
        Me.WindowsUIButtonPanel2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Button", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", False, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel2.Location = New System.Drawing.Point(112, 87)
        Me.WindowsUIButtonPanel2.Name = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.Size = New System.Drawing.Size(47, 47)
        Me.WindowsUIButtonPanel2.TabIndex = 12
        Me.WindowsUIButtonPanel2.Text = "WindowsUIButtonPanel2"
        'txtDis
        Me.txtDis.Location = New System.Drawing.Point(3, 109)
        Me.txtDis.MenuManager = Me.RibbonControl1
        Me.txtDis.Name = "txtDis"
        Me.txtDis.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtDis.Properties.Appearance.Options.UseFont = True
        Me.txtDis.Size = New System.Drawing.Size(100, 20)
        Me.txtDis.TabIndex = 11
        'LabelControl7
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(3, 90)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Discount"
        'txtRate
        Me.txtRate.Location = New System.Drawing.Point(3, 63)
        Me.txtRate.MenuManager = Me.RibbonControl1
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtRate.Properties.Appearance.Options.UseFont = True
        Me.txtRate.Size = New System.Drawing.Size(100, 20)
        Me.txtRate.TabIndex = 9
        'LabelControl5
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 45)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Rate"
        'txtBillAmt
        Me.txtBillAmt.Location = New System.Drawing.Point(3, 20)
        Me.txtBillAmt.MenuManager = Me.RibbonControl1
        Me.txtBillAmt.Name = "txtBillAmt"
        Me.txtBillAmt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtBillAmt.Properties.Appearance.Options.UseFont = True
        Me.txtBillAmt.Size = New System.Drawing.Size(100, 20)
        Me.txtBillAmt.TabIndex = 7
        'LabelControl6
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Bill Amount"
        'LabelControl10
        Me.LabelControl10.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl10.Appearance.Image = CType(resources.GetObject("LabelControl10.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseImage = True
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Padding = New System.Windows.Forms.Padding(10, 10, 5, 8)
        Me.LabelControl10.Size = New System.Drawing.Size(90, 38)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = " Reverse"
        'Purchase_Invoice_OrderTableAdapter
        Me.Purchase_Invoice_OrderTableAdapter.ClearBeforeFill = True
        'Purchase_Invoice_Order_ListTableAdapter
        Me.Purchase_Invoice_Order_ListTableAdapter.ClearBeforeFill = True
        'Purchase_Invoice_Item_ListTableAdapter
        Me.Purchase_Invoice_Item_ListTableAdapter.ClearBeforeFill = True
        'DrateNex_OfficeDataSet1
        Me.DrateNex_OfficeDataSet1.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'FrmNewPurchase_Order1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 553)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.FlyoutPanel3)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtGrandtot)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.WindowsUIButtonPanel1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.KeyPreview = True
        Me.Name = "FrmNewPurchase_Order1"
        Me.Ribbon = Me.RibbonControl1
        Me.Text = "New Purchase Order "
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Invoice_OrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvanceTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBorcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAdvance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforshippingAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforbillingAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Invoice_Order_ListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepBtnDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepbtnTotalAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanelControl1.ResumeLayout(False)
        Me.FlyoutPanelControl1.PerformLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandtot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
