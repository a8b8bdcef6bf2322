<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdd_Expanses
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition1 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Me.AllPurchasesGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.TblExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetExtra = New LanroVel.DatasetExtra()
        Me.PurchaseInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.DateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.InvoiceIDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AmountTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BanksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RemarkTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MasterCategoryGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.ExpensesOfCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SubCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MasterCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMasterCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForMasterCategory = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAllPurchases = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForInvoiceID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNotes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRemark = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TblExpensesTableAdapter = New LanroVel.DatasetExtraTableAdapters.tblExpensesTableAdapter()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ExpensesOfCategoryTableAdapter = New LanroVel.DatasetExtraTableAdapters.ExpensesOfCategoryTableAdapter()
        Me.Sub_CategoryTableAdapter = New LanroVel.DatasetExtraTableAdapters.Sub_CategoryTableAdapter()
        Me.Master_CategoryTableAdapter = New LanroVel.DatasetExtraTableAdapters.Master_CategoryTableAdapter()
        Me.Purchase_InvoiceTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_InvoiceTableAdapter()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.BanksTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.AllPurchasesGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceIDTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemarkTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterCategoryGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesOfCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMasterCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAllPurchases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanelControl1.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllPurchasesGridLookUpEdit
        '
        Me.AllPurchasesGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "AllPurchases", True))
        Me.AllPurchasesGridLookUpEdit.Location = New System.Drawing.Point(117, 42)
        Me.AllPurchasesGridLookUpEdit.Name = "AllPurchasesGridLookUpEdit"
        Me.AllPurchasesGridLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AllPurchasesGridLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.AllPurchasesGridLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AllPurchasesGridLookUpEdit.Properties.DataSource = Me.PurchaseInvoiceBindingSource
        Me.AllPurchasesGridLookUpEdit.Properties.DisplayMember = "Invoice ID"
        Me.AllPurchasesGridLookUpEdit.Properties.NullText = ""
        Me.AllPurchasesGridLookUpEdit.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3})
        Me.AllPurchasesGridLookUpEdit.Properties.ValueMember = "id"
        Me.AllPurchasesGridLookUpEdit.Properties.View = Me.GridView1
        Me.AllPurchasesGridLookUpEdit.Size = New System.Drawing.Size(258, 20)
        Me.AllPurchasesGridLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.AllPurchasesGridLookUpEdit.TabIndex = 24
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.AllPurchasesGridLookUpEdit, ConditionValidationRule1)
        '
        'TblExpensesBindingSource
        '
        Me.TblExpensesBindingSource.DataMember = "tblExpenses"
        Me.TblExpensesBindingSource.DataSource = Me.DatasetExtra
        '
        'DatasetExtra
        '
        Me.DatasetExtra.DataSetName = "DatasetExtra"
        Me.DatasetExtra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchaseInvoiceBindingSource
        '
        Me.PurchaseInvoiceBindingSource.DataMember = "Purchase Invoice"
        Me.PurchaseInvoiceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.BusinessBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "Business Name"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "id"
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceID, Me.colVendorName, Me.colGrandTotal})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 0
        '
        'colVendorName
        '
        Me.colVendorName.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colVendorName.FieldName = "Vendor Name"
        Me.colVendorName.Name = "colVendorName"
        Me.colVendorName.Visible = True
        Me.colVendorName.VisibleIndex = 1
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 2
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataLayoutControl1.Controls.Add(Me.DropDownButton1)
        Me.DataLayoutControl1.Controls.Add(Me.SeparatorControl1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DateDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.InvoiceIDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.AmountTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.NotesTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RemarkTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MasterCategoryGridLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AllPurchasesGridLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit3)
        Me.DataLayoutControl1.DataSource = Me.TblExpensesBindingSource
        Me.DataLayoutControl1.Location = New System.Drawing.Point(2, 33)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(387, 395)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton1.Image = Global.LanroVel.My.Resources.Resources.save__1_
        Me.DropDownButton1.Location = New System.Drawing.Point(303, 360)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(72, 23)
        Me.DropDownButton1.StyleController = Me.DataLayoutControl1
        Me.DropDownButton1.TabIndex = 29
        Me.DropDownButton1.Text = "Save"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(45, 210)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(330, 23)
        Me.SeparatorControl1.TabIndex = 28
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Payment Against Purchase", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(12, 12)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Payment Again Purchase"
        Me.CheckEdit1.Size = New System.Drawing.Size(363, 20)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 23
        '
        'CheckEdit3
        '
        Me.CheckEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Adjust Credit/Debit", True))
        Me.CheckEdit3.Location = New System.Drawing.Point(250, 186)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Caption = "Add Debit Also"
        Me.CheckEdit3.Size = New System.Drawing.Size(125, 19)
        Me.CheckEdit3.StyleController = Me.DataLayoutControl1
        Me.CheckEdit3.TabIndex = 22
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(117, 114)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(258, 20)
        Me.ComboBoxEdit1.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit1.TabIndex = 21
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.ComboBoxEdit1, ConditionValidationRule2)
        '
        'DateDateEdit
        '
        Me.DateDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Date", True))
        Me.DateDateEdit.EditValue = Nothing
        Me.DateDateEdit.Location = New System.Drawing.Point(117, 138)
        Me.DateDateEdit.Name = "DateDateEdit"
        Me.DateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Size = New System.Drawing.Size(258, 20)
        Me.DateDateEdit.StyleController = Me.DataLayoutControl1
        Me.DateDateEdit.TabIndex = 6
        '
        'InvoiceIDTextEdit
        '
        Me.InvoiceIDTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "InvoiceID", True))
        Me.InvoiceIDTextEdit.Location = New System.Drawing.Point(117, 66)
        Me.InvoiceIDTextEdit.Name = "InvoiceIDTextEdit"
        Me.InvoiceIDTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InvoiceIDTextEdit.Properties.Appearance.Options.UseFont = True
        Me.InvoiceIDTextEdit.Size = New System.Drawing.Size(258, 20)
        Me.InvoiceIDTextEdit.StyleController = Me.DataLayoutControl1
        Me.InvoiceIDTextEdit.TabIndex = 8
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Business/Customer", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(117, 162)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User Name", "User Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.BusinessBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Business Name"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(258, 20)
        Me.LookUpEdit1.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit1.TabIndex = 9
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.LookUpEdit1, ConditionValidationRule3)
        '
        'AmountTextEdit
        '
        Me.AmountTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Amount", True))
        Me.AmountTextEdit.Location = New System.Drawing.Point(117, 186)
        Me.AmountTextEdit.Name = "AmountTextEdit"
        Me.AmountTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AmountTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AmountTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AmountTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AmountTextEdit.Properties.Mask.EditMask = "F"
        Me.AmountTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.AmountTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.AmountTextEdit.Size = New System.Drawing.Size(129, 20)
        Me.AmountTextEdit.StyleController = Me.DataLayoutControl1
        Me.AmountTextEdit.TabIndex = 10
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.AmountTextEdit, ConditionValidationRule4)
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "My Bank", True))
        Me.LookUpEdit2.Location = New System.Drawing.Point(117, 261)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Bank Name", "Bank Name", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("A/C No", "A/C No", 44, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DataSource = Me.BanksBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Bank Name"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(258, 20)
        Me.LookUpEdit2.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit2.TabIndex = 13
        '
        'BanksBindingSource
        '
        Me.BanksBindingSource.DataMember = "Banks"
        Me.BanksBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'NotesTextEdit
        '
        Me.NotesTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Notes", True))
        Me.NotesTextEdit.Location = New System.Drawing.Point(117, 309)
        Me.NotesTextEdit.Name = "NotesTextEdit"
        Me.NotesTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NotesTextEdit.Properties.Appearance.Options.UseFont = True
        Me.NotesTextEdit.Size = New System.Drawing.Size(258, 20)
        Me.NotesTextEdit.StyleController = Me.DataLayoutControl1
        Me.NotesTextEdit.TabIndex = 15
        '
        'RemarkTextEdit
        '
        Me.RemarkTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Remark", True))
        Me.RemarkTextEdit.Location = New System.Drawing.Point(117, 333)
        Me.RemarkTextEdit.Name = "RemarkTextEdit"
        Me.RemarkTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RemarkTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RemarkTextEdit.Size = New System.Drawing.Size(258, 20)
        Me.RemarkTextEdit.StyleController = Me.DataLayoutControl1
        Me.RemarkTextEdit.TabIndex = 16
        '
        'MasterCategoryGridLookUpEdit
        '
        Me.MasterCategoryGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblExpensesBindingSource, "MasterCategory", True))
        Me.MasterCategoryGridLookUpEdit.Location = New System.Drawing.Point(117, 90)
        Me.MasterCategoryGridLookUpEdit.Name = "MasterCategoryGridLookUpEdit"
        Me.MasterCategoryGridLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MasterCategoryGridLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.MasterCategoryGridLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MasterCategoryGridLookUpEdit.Properties.DataSource = Me.ExpensesOfCategoryBindingSource
        Me.MasterCategoryGridLookUpEdit.Properties.DisplayMember = "id"
        Me.MasterCategoryGridLookUpEdit.Properties.NullText = ""
        Me.MasterCategoryGridLookUpEdit.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.MasterCategoryGridLookUpEdit.Properties.ShowFooter = False
        Me.MasterCategoryGridLookUpEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.MasterCategoryGridLookUpEdit.Properties.UseReadOnlyAppearance = False
        Me.MasterCategoryGridLookUpEdit.Properties.ValueMember = "id"
        Me.MasterCategoryGridLookUpEdit.Properties.View = Me.GridLookUpEdit1View
        Me.MasterCategoryGridLookUpEdit.Size = New System.Drawing.Size(258, 20)
        Me.MasterCategoryGridLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.MasterCategoryGridLookUpEdit.TabIndex = 20
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.MasterCategoryGridLookUpEdit, ConditionValidationRule5)
        '
        'ExpensesOfCategoryBindingSource
        '
        Me.ExpensesOfCategoryBindingSource.DataMember = "ExpensesOfCategory"
        Me.ExpensesOfCategoryBindingSource.DataSource = Me.DatasetExtra
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.SubCategoryBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Sub Category"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'SubCategoryBindingSource
        '
        Me.SubCategoryBindingSource.DataMember = "Sub Category"
        Me.SubCategoryBindingSource.DataSource = Me.DatasetExtra
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.MasterCategoryBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Master Category"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'MasterCategoryBindingSource
        '
        Me.MasterCategoryBindingSource.DataMember = "Master Category"
        Me.MasterCategoryBindingSource.DataSource = Me.DatasetExtra
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMasterCategory, Me.colSubCategory})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.GroupCount = 1
        Me.GridLookUpEdit1View.GroupFormat = "Master: {1}"
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridLookUpEdit1View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMasterCategory, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colMasterCategory
        '
        Me.colMasterCategory.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colMasterCategory.FieldName = "Master Category"
        Me.colMasterCategory.Name = "colMasterCategory"
        Me.colMasterCategory.Visible = True
        Me.colMasterCategory.VisibleIndex = 0
        '
        'colSubCategory
        '
        Me.colSubCategory.AppearanceCell.Options.UseTextOptions = True
        Me.colSubCategory.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSubCategory.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colSubCategory.FieldName = "Sub Category"
        Me.colSubCategory.Name = "colSubCategory"
        Me.colSubCategory.Visible = True
        Me.colSubCategory.VisibleIndex = 0
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Payment Method", True))
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(117, 237)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"Cash", "Cheque", "Wallet", "Online Payment", "RTGS", "NEFT", "IMPS", "Other"})
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(258, 20)
        Me.ComboBoxEdit2.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit2.TabIndex = 25
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Customer Bank", True))
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(117, 285)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit3.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(258, 20)
        Me.ComboBoxEdit3.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit3.TabIndex = 26
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(387, 395)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForMasterCategory, Me.ItemForDate, Me.LayoutControlItem1, Me.ItemForAmount, Me.LayoutControlItem6, Me.LayoutControlItem2, Me.ItemForAllPurchases, Me.ItemForInvoiceID, Me.LayoutControlItem8, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.ItemForNotes, Me.ItemForRemark, Me.LayoutControlItem9, Me.LayoutControlItem10})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(367, 375)
        '
        'ItemForMasterCategory
        '
        Me.ItemForMasterCategory.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForMasterCategory.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForMasterCategory.Control = Me.MasterCategoryGridLookUpEdit
        Me.ItemForMasterCategory.Location = New System.Drawing.Point(0, 78)
        Me.ItemForMasterCategory.Name = "ItemForMasterCategory"
        Me.ItemForMasterCategory.Size = New System.Drawing.Size(367, 24)
        Me.ItemForMasterCategory.Text = "Category"
        Me.ItemForMasterCategory.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForDate
        '
        Me.ItemForDate.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDate.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDate.Control = Me.DateDateEdit
        Me.ItemForDate.Location = New System.Drawing.Point(0, 126)
        Me.ItemForDate.Name = "ItemForDate"
        Me.ItemForDate.Size = New System.Drawing.Size(367, 24)
        Me.ItemForDate.Text = "Date"
        Me.ItemForDate.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.LookUpEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlItem1.Name = "ItemForBusiness/Customer"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(367, 24)
        Me.LayoutControlItem1.Text = "Business/Customer"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForAmount
        '
        Me.ItemForAmount.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAmount.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAmount.Control = Me.AmountTextEdit
        Me.ItemForAmount.Location = New System.Drawing.Point(0, 174)
        Me.ItemForAmount.Name = "ItemForAmount"
        Me.ItemForAmount.Size = New System.Drawing.Size(238, 24)
        Me.ItemForAmount.Text = "Amount"
        Me.ItemForAmount.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(367, 24)
        Me.LayoutControlItem6.Text = "Category"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(102, 14)
        Me.LayoutControlItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CheckEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 8)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(367, 30)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'ItemForAllPurchases
        '
        Me.ItemForAllPurchases.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAllPurchases.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAllPurchases.Control = Me.AllPurchasesGridLookUpEdit
        Me.ItemForAllPurchases.Location = New System.Drawing.Point(0, 30)
        Me.ItemForAllPurchases.Name = "ItemForAllPurchases"
        Me.ItemForAllPurchases.Size = New System.Drawing.Size(367, 24)
        Me.ItemForAllPurchases.Text = "All Purchases"
        Me.ItemForAllPurchases.TextSize = New System.Drawing.Size(102, 14)
        Me.ItemForAllPurchases.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'ItemForInvoiceID
        '
        Me.ItemForInvoiceID.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForInvoiceID.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForInvoiceID.Control = Me.InvoiceIDTextEdit
        Me.ItemForInvoiceID.Enabled = False
        Me.ItemForInvoiceID.Location = New System.Drawing.Point(0, 54)
        Me.ItemForInvoiceID.Name = "ItemForInvoiceID"
        Me.ItemForInvoiceID.Size = New System.Drawing.Size(367, 24)
        Me.ItemForInvoiceID.Text = "Invoice ID"
        Me.ItemForInvoiceID.TextSize = New System.Drawing.Size(102, 14)
        Me.ItemForInvoiceID.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.CheckEdit3
        Me.LayoutControlItem8.Location = New System.Drawing.Point(238, 174)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(129, 24)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 345)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(291, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.ComboBoxEdit2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 225)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(367, 24)
        Me.LayoutControlItem3.Text = "Payment Method"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.LookUpEdit2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 249)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(367, 24)
        Me.LayoutControlItem4.Text = "My Bank"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.ComboBoxEdit3
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 273)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(367, 24)
        Me.LayoutControlItem5.Text = "Customer Bank"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForNotes
        '
        Me.ItemForNotes.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForNotes.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForNotes.Control = Me.NotesTextEdit
        Me.ItemForNotes.Location = New System.Drawing.Point(0, 297)
        Me.ItemForNotes.Name = "ItemForNotes"
        Me.ItemForNotes.Size = New System.Drawing.Size(367, 24)
        Me.ItemForNotes.Text = "Notes"
        Me.ItemForNotes.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForRemark
        '
        Me.ItemForRemark.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForRemark.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForRemark.Control = Me.RemarkTextEdit
        Me.ItemForRemark.Location = New System.Drawing.Point(0, 321)
        Me.ItemForRemark.Name = "ItemForRemark"
        Me.ItemForRemark.Size = New System.Drawing.Size(367, 24)
        Me.ItemForRemark.Text = "Remark"
        Me.ItemForRemark.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem9.Control = Me.SeparatorControl1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 198)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(367, 27)
        Me.LayoutControlItem9.Text = "Extra"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(28, 14)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.DropDownButton1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(291, 345)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(76, 30)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'TblExpensesTableAdapter
        '
        Me.TblExpensesTableAdapter.ClearBeforeFill = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 19)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Expanses"
        '
        'ExpensesOfCategoryTableAdapter
        '
        Me.ExpensesOfCategoryTableAdapter.ClearBeforeFill = True
        '
        'Sub_CategoryTableAdapter
        '
        Me.Sub_CategoryTableAdapter.ClearBeforeFill = True
        '
        'Master_CategoryTableAdapter
        '
        Me.Master_CategoryTableAdapter.ClearBeforeFill = True
        '
        'Purchase_InvoiceTableAdapter
        '
        Me.Purchase_InvoiceTableAdapter.ClearBeforeFill = True
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'BanksTableAdapter
        '
        Me.BanksTableAdapter.ClearBeforeFill = True
        '
        'TransitionManager1
        '
        Me.TransitionManager1.FrameInterval = 5000
        Transition1.BarWaitingIndicatorProperties.Caption = ""
        Transition1.BarWaitingIndicatorProperties.Description = ""
        Transition1.Control = Me.AllPurchasesGridLookUpEdit
        Transition1.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.LineWaitingIndicatorProperties.Caption = ""
        Transition1.LineWaitingIndicatorProperties.Description = ""
        Transition1.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.RingWaitingIndicatorProperties.Caption = ""
        Transition1.RingWaitingIndicatorProperties.Description = ""
        Transition1.TransitionType = FadeTransition1
        Transition1.WaitingIndicatorProperties.Caption = ""
        Transition1.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition1)
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Un Billed"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "With GST"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Without GST"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(394, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 425)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(394, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 425)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(394, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 425)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(69, 174)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Right
        Me.FlyoutPanel1.OwnerControl = Me.CheckEdit3
        Me.FlyoutPanel1.Size = New System.Drawing.Size(246, 58)
        Me.FlyoutPanel1.TabIndex = 8
        '
        'FlyoutPanelControl1
        '
        Me.FlyoutPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FlyoutPanelControl1.Controls.Add(Me.LabelControl3)
        Me.FlyoutPanelControl1.Controls.Add(Me.LabelControl2)
        Me.FlyoutPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl1.FlyoutPanel = Me.FlyoutPanel1
        Me.FlyoutPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl1.Name = "FlyoutPanelControl1"
        Me.FlyoutPanelControl1.Size = New System.Drawing.Size(246, 58)
        Me.FlyoutPanelControl1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.AppearanceHovered.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl3.AppearanceHovered.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 36)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "More info"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(242, 28)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "This will add debit entry after adding credit in business ledger."
        '
        'frmAdd_Expanses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 425)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmAdd_Expanses"
        Me.Text = "  Add Expanses"
        CType(Me.AllPurchasesGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceIDTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemarkTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterCategoryGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesOfCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMasterCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAllPurchases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanelControl1.ResumeLayout(False)
        Me.FlyoutPanelControl1.PerformLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DatasetExtra As LanroVel.DatasetExtra
    Friend WithEvents TblExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblExpensesTableAdapter As LanroVel.DatasetExtraTableAdapters.tblExpensesTableAdapter
    Friend WithEvents DateDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InvoiceIDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AmountTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NotesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RemarkTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForMasterCategory As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAllPurchases As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForInvoiceID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MasterCategoryGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ExpensesOfCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colMasterCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExpensesOfCategoryTableAdapter As LanroVel.DatasetExtraTableAdapters.ExpensesOfCategoryTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SubCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MasterCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sub_CategoryTableAdapter As LanroVel.DatasetExtraTableAdapters.Sub_CategoryTableAdapter
    Friend WithEvents Master_CategoryTableAdapter As LanroVel.DatasetExtraTableAdapters.Master_CategoryTableAdapter
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PurchaseInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Purchase_InvoiceTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_InvoiceTableAdapter
    Friend WithEvents BusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusinessTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter
    Friend WithEvents AllPurchasesGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colInvoiceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrandTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BanksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BanksTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNotes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRemark As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl1 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
