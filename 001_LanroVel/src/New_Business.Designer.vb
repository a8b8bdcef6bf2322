<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class New_Business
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
        Dim conditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim conditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim conditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(New_Business))
        Dim conditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim conditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.AddressTextEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.idTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.MobileTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PinCodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CityTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TblBusinessGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoleImageComboBoxEdit = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.StateComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMobile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForState = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPinCode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.TblBusinessGroupTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.tblBusinessGroupTableAdapter()
        Me.BusinessBalanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Business_BalanceTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Business_BalanceTableAdapter()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MobileTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PinCodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBusinessGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoleImageComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMobile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForPinCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBalanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.DataLayoutControl1.Controls.Add(Me.AddressTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl1.Controls.Add(Me.idTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit9)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit6)
        Me.DataLayoutControl1.Controls.Add(Me.MobileTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PinCodeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CityTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit8)
        Me.DataLayoutControl1.Controls.Add(Me.GroupLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RoleImageComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.StateComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SpinEdit1)
        Me.DataLayoutControl1.DataSource = Me.BusinessBindingSource
        Me.DataLayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForid, Me.LayoutControlItem2, Me.LayoutControlItem9})
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(359, 424)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "CR"
        Me.ComboBoxEdit1.Enabled = False
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(282, 220)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"CR", "DR"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(53, 20)
        Me.ComboBoxEdit1.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit1.TabIndex = 35
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(24, 197)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Start maintaint balance"
        Me.CheckEdit1.Size = New System.Drawing.Size(142, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 34
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(275, 388)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(72, 23)
        Me.SimpleButton1.StyleController = Me.DataLayoutControl1
        Me.SimpleButton1.TabIndex = 16
        Me.SimpleButton1.Text = "Save"
        '
        'AddressTextEdit
        '
        Me.AddressTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Address", True))
        Me.AddressTextEdit.Location = New System.Drawing.Point(153, 287)
        Me.AddressTextEdit.Name = "AddressTextEdit"
        Me.AddressTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AddressTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AddressTextEdit.Size = New System.Drawing.Size(162, 85)
        Me.AddressTextEdit.StyleController = Me.DataLayoutControl1
        Me.AddressTextEdit.TabIndex = 14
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Image = My.Resources.Resources.User_Account_32px
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(315, 36)
        Me.LabelControl1.StyleController = Me.DataLayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = " Contact"
        '
        'idTextEdit
        '
        Me.idTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "id", True))
        Me.idTextEdit.Location = New System.Drawing.Point(89, 12)
        Me.idTextEdit.Name = "idTextEdit"
        Me.idTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.idTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.idTextEdit.Properties.Mask.EditMask = "N0"
        Me.idTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.idTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.idTextEdit.Size = New System.Drawing.Size(62, 20)
        Me.idTextEdit.StyleController = Me.DataLayoutControl1
        Me.idTextEdit.TabIndex = 4
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "User ID", True))
        Me.TextEdit2.Location = New System.Drawing.Point(98, 95)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(198, 20)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 7
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Business Name", True))
        Me.TextEdit1.Location = New System.Drawing.Point(153, 95)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.NullValuePrompt = "eg: Sunrise Traders Pvt Ltd"
        Me.TextEdit1.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 5
        conditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        conditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit1, conditionValidationRule1)
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "User Name", True))
        Me.TextEdit3.Location = New System.Drawing.Point(153, 119)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 8
        conditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        conditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit3, conditionValidationRule2)
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "GST Tin", True))
        Me.TextEdit4.Location = New System.Drawing.Point(153, 191)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 9
        conditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        conditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.TextEdit4, conditionValidationRule3)
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Adhar No", True))
        Me.TextEdit5.Location = New System.Drawing.Point(153, 95)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 10
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Pan No", True))
        Me.TextEdit6.Location = New System.Drawing.Point(153, 119)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 11
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "LandLine No", True))
        Me.TextEdit9.Location = New System.Drawing.Point(98, 167)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Size = New System.Drawing.Size(198, 20)
        Me.TextEdit9.StyleController = Me.DataLayoutControl1
        Me.TextEdit9.TabIndex = 19
        '
        'MobileTextEdit
        '
        Me.MobileTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Mobile", True))
        Me.MobileTextEdit.Location = New System.Drawing.Point(153, 215)
        Me.MobileTextEdit.Name = "MobileTextEdit"
        Me.MobileTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MobileTextEdit.Properties.Appearance.Options.UseFont = True
        Me.MobileTextEdit.Properties.ContextImage = CType(resources.GetObject("MobileTextEdit.Properties.ContextImage"), System.Drawing.Image)
        Me.MobileTextEdit.Size = New System.Drawing.Size(182, 20)
        Me.MobileTextEdit.StyleController = Me.DataLayoutControl1
        Me.MobileTextEdit.TabIndex = 12
        '
        'PinCodeTextEdit
        '
        Me.PinCodeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "PinCode", True))
        Me.PinCodeTextEdit.Location = New System.Drawing.Point(153, 167)
        Me.PinCodeTextEdit.Name = "PinCodeTextEdit"
        Me.PinCodeTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PinCodeTextEdit.Properties.Appearance.Options.UseFont = True
        Me.PinCodeTextEdit.Properties.ContextImage = CType(resources.GetObject("PinCodeTextEdit.Properties.ContextImage"), System.Drawing.Image)
        Me.PinCodeTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PinCodeTextEdit.Size = New System.Drawing.Size(182, 20)
        Me.PinCodeTextEdit.StyleController = Me.DataLayoutControl1
        Me.PinCodeTextEdit.TabIndex = 16
        '
        'CityTextEdit
        '
        Me.CityTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "City", True))
        Me.CityTextEdit.Location = New System.Drawing.Point(153, 263)
        Me.CityTextEdit.Name = "CityTextEdit"
        Me.CityTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CityTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CityTextEdit.Size = New System.Drawing.Size(182, 20)
        Me.CityTextEdit.StyleController = Me.DataLayoutControl1
        Me.CityTextEdit.TabIndex = 17
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Email ID", True))
        Me.TextEdit8.Location = New System.Drawing.Point(153, 143)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.ContextImage = CType(resources.GetObject("TextEdit8.Properties.ContextImage"), System.Drawing.Image)
        Me.TextEdit8.Size = New System.Drawing.Size(182, 20)
        Me.TextEdit8.StyleController = Me.DataLayoutControl1
        Me.TextEdit8.TabIndex = 18
        '
        'GroupLookUpEdit
        '
        Me.GroupLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Group", True))
        Me.GroupLookUpEdit.Location = New System.Drawing.Point(153, 167)
        Me.GroupLookUpEdit.Name = "GroupLookUpEdit"
        Me.GroupLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.GroupLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.GroupLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name", 69, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.GroupLookUpEdit.Properties.DataSource = Me.TblBusinessGroupBindingSource
        Me.GroupLookUpEdit.Properties.DisplayMember = "GroupName"
        Me.GroupLookUpEdit.Properties.NullText = ""
        Me.GroupLookUpEdit.Properties.ValueMember = "id"
        Me.GroupLookUpEdit.Size = New System.Drawing.Size(182, 20)
        Me.GroupLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.GroupLookUpEdit.TabIndex = 22
        '
        'TblBusinessGroupBindingSource
        '
        Me.TblBusinessGroupBindingSource.DataMember = "tblBusinessGroup"
        Me.TblBusinessGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'RoleImageComboBoxEdit
        '
        Me.RoleImageComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "Role", True))
        Me.RoleImageComboBoxEdit.Location = New System.Drawing.Point(153, 143)
        Me.RoleImageComboBoxEdit.Name = "RoleImageComboBoxEdit"
        Me.RoleImageComboBoxEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RoleImageComboBoxEdit.Properties.Appearance.Options.UseFont = True
        Me.RoleImageComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RoleImageComboBoxEdit.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Business", "Business", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Individual", "Individual", 0)})
        Me.RoleImageComboBoxEdit.Properties.SmallImages = Me.ImageCollection1
        Me.RoleImageComboBoxEdit.Size = New System.Drawing.Size(182, 20)
        Me.RoleImageComboBoxEdit.StyleController = Me.DataLayoutControl1
        Me.RoleImageComboBoxEdit.TabIndex = 31
        conditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        conditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.RoleImageComboBoxEdit, conditionValidationRule4)
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.InsertGalleryImage("employee_16x16.png", "office2013/people/employee_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("office2013/people/employee_16x16.png"), 0)
        Me.ImageCollection1.Images.SetKeyName(0, "employee_16x16.png")
        Me.ImageCollection1.InsertGalleryImage("mr_16x16.png", "devav/people/mr_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("devav/people/mr_16x16.png"), 1)
        Me.ImageCollection1.Images.SetKeyName(1, "mr_16x16.png")
        '
        'StateComboBoxEdit
        '
        Me.StateComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BusinessBindingSource, "State", True))
        Me.StateComboBoxEdit.Location = New System.Drawing.Point(153, 239)
        Me.StateComboBoxEdit.Name = "StateComboBoxEdit"
        Me.StateComboBoxEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.StateComboBoxEdit.Properties.Appearance.Options.UseFont = True
        Me.StateComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StateComboBoxEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.StateComboBoxEdit.Size = New System.Drawing.Size(182, 20)
        Me.StateComboBoxEdit.StyleController = Me.DataLayoutControl1
        Me.StateComboBoxEdit.TabIndex = 32
        conditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        conditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.StateComboBoxEdit, conditionValidationRule5)
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(153, 220)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.SpinEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(125, 20)
        Me.SpinEdit1.StyleController = Me.DataLayoutControl1
        Me.SpinEdit1.TabIndex = 33
        '
        'ItemForid
        '
        Me.ItemForid.Control = Me.idTextEdit
        Me.ItemForid.Location = New System.Drawing.Point(0, 0)
        Me.ItemForid.Name = "ItemForid"
        Me.ItemForid.Size = New System.Drawing.Size(143, 24)
        Me.ItemForid.Text = "id"
        Me.ItemForid.TextSize = New System.Drawing.Size(50, 20)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextEdit2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "ItemForUser ID"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(276, 24)
        Me.LayoutControlItem2.Text = "User ID"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TextEdit9
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem9.Name = "ItemForLandLine No"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(276, 24)
        Me.LayoutControlItem9.Text = "Land Line No"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(359, 424)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(339, 404)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabbedControlGroup1.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 48)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup4
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(339, 328)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup3})
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.ItemForMobile, Me.ItemForState, Me.ItemForCity, Me.LayoutControlItem7, Me.ItemForGroup, Me.LayoutControlItem12})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(315, 281)
        Me.LayoutControlGroup4.Text = " Contact"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "ItemForBusiness Name"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem1.Text = "Business Name"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.TextEdit3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "ItemForUser Name"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem3.Text = "Contact Persone Name"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.TextEdit4
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem4.Name = "ItemForGST Tin"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem4.Text = "GST Tin"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(126, 14)
        '
        'ItemForMobile
        '
        Me.ItemForMobile.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForMobile.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForMobile.Control = Me.MobileTextEdit
        Me.ItemForMobile.Location = New System.Drawing.Point(0, 120)
        Me.ItemForMobile.Name = "ItemForMobile"
        Me.ItemForMobile.Size = New System.Drawing.Size(315, 24)
        Me.ItemForMobile.Text = "Mobile"
        Me.ItemForMobile.TextSize = New System.Drawing.Size(126, 14)
        '
        'ItemForState
        '
        Me.ItemForState.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForState.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForState.Control = Me.StateComboBoxEdit
        Me.ItemForState.Location = New System.Drawing.Point(0, 144)
        Me.ItemForState.Name = "ItemForState"
        Me.ItemForState.Size = New System.Drawing.Size(315, 24)
        Me.ItemForState.Text = "State"
        Me.ItemForState.TextSize = New System.Drawing.Size(126, 14)
        '
        'ItemForCity
        '
        Me.ItemForCity.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCity.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCity.Control = Me.CityTextEdit
        Me.ItemForCity.Location = New System.Drawing.Point(0, 168)
        Me.ItemForCity.Name = "ItemForCity"
        Me.ItemForCity.Size = New System.Drawing.Size(315, 24)
        Me.ItemForCity.Text = "City"
        Me.ItemForCity.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.RoleImageComboBoxEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem7.Text = "Role"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(126, 14)
        '
        'ItemForGroup
        '
        Me.ItemForGroup.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForGroup.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForGroup.Control = Me.GroupLookUpEdit
        Me.ItemForGroup.Location = New System.Drawing.Point(0, 72)
        Me.ItemForGroup.Name = "ItemForGroup"
        Me.ItemForGroup.Size = New System.Drawing.Size(315, 24)
        Me.ItemForGroup.Text = "Group"
        Me.ItemForGroup.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem12.Control = Me.AddressTextEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(295, 89)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(295, 89)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(315, 89)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "Address"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.ItemForPinCode, Me.LayoutControlItem14, Me.LayoutControlItem13, Me.LayoutControlItem15, Me.EmptySpaceItem2})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(315, 281)
        Me.LayoutControlGroup3.Text = "Extra"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.TextEdit5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem5.Text = "AdharCard No"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.TextEdit6
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "ItemForPan No"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem6.Text = "PanCard No"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.TextEdit8
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem8.Name = "ItemForEmail ID"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(315, 24)
        Me.LayoutControlItem8.Text = "Email ID"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(126, 14)
        '
        'ItemForPinCode
        '
        Me.ItemForPinCode.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForPinCode.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForPinCode.Control = Me.PinCodeTextEdit
        Me.ItemForPinCode.Location = New System.Drawing.Point(0, 72)
        Me.ItemForPinCode.Name = "ItemForPinCode"
        Me.ItemForPinCode.Size = New System.Drawing.Size(315, 24)
        Me.ItemForPinCode.Text = "Pin Code"
        Me.ItemForPinCode.TextSize = New System.Drawing.Size(126, 14)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.CheckEdit1
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 8, 2)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(146, 29)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem13.Control = Me.SpinEdit1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 125)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(258, 156)
        Me.LayoutControlItem13.Text = "Opening Balance"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(126, 14)
        Me.LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem15.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(258, 125)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(57, 156)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        Me.LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmptySpaceItem2.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(146, 96)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(169, 29)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.LabelControl1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(319, 48)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(319, 48)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(339, 48)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.SimpleButton1
        Me.LayoutControlItem11.Location = New System.Drawing.Point(263, 376)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(76, 28)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 376)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(263, 28)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'TblBusinessGroupTableAdapter
        '
        Me.TblBusinessGroupTableAdapter.ClearBeforeFill = True
        '
        'BusinessBalanceBindingSource
        '
        Me.BusinessBalanceBindingSource.DataMember = "Business Balance"
        Me.BusinessBalanceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Business_BalanceTableAdapter
        '
        Me.Business_BalanceTableAdapter.ClearBeforeFill = True
        '
        'New_Business
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 420)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "New_Business"
        Me.Text = "  Add  Contact"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MobileTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PinCodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBusinessGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoleImageComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMobile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForPinCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBalanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents BusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusinessTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents idTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MobileTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PinCodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CityTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMobile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForState As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPinCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AddressTextEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents GroupLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TblBusinessGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBusinessGroupTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.tblBusinessGroupTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RoleImageComboBoxEdit As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents StateComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BusinessBalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Business_BalanceTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Business_BalanceTableAdapter
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
