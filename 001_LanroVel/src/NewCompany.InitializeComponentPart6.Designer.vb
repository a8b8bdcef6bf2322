Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem52.Control = Me.TextEdit29
        Me.LayoutControlItem52.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem52.Name = "ItemForCompanyName"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem52.Text = "Company  Name<color=red>*</color>"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem53.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem53.Control = Me.TextEdit32
        Me.LayoutControlItem53.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem53.Name = "ItemForPhone"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem53.Text = "Phone"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem54.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem54.Control = Me.TextEdit30
        Me.LayoutControlItem54.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem54.Name = "ItemForCompany GST-Tin"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem54.Text = "GST-Tin No"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem55.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem55.Control = Me.ComboBoxEdit2
        Me.LayoutControlItem55.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem55.Name = "ItemForCompanyState"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem55.Text = "State"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem56.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem56.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem56.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem56.Control = Me.MemoEdit2
        Me.LayoutControlItem56.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem56.MinSize = New System.Drawing.Size(105, 20)
        Me.LayoutControlItem56.Name = "ItemForCompanyAddress"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(375, 82)
        Me.LayoutControlItem56.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem56.Text = "Address"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem57.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem57.Control = Me.PictureEdit2
        Me.LayoutControlItem57.Location = New System.Drawing.Point(261, 0)
        Me.LayoutControlItem57.Name = "ItemForLogo"
        Me.LayoutControlItem57.Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        Me.LayoutControlItem57.Size = New System.Drawing.Size(114, 104)
        Me.LayoutControlItem57.StartNewLine = True
        Me.LayoutControlItem57.Text = "Logo"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextVisible = False
        '
        'LayoutControlItem58
        '
        Me.LayoutControlItem58.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem58.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem58.Control = Me.TextEdit31
        Me.LayoutControlItem58.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem58.Name = "ItemForPan No"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem58.Text = "Pan No"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlGroup19
        '
        Me.LayoutControlGroup19.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem59, Me.LayoutControlItem60, Me.LayoutControlItem61, Me.LayoutControlItem62, Me.EmptySpaceItem5, Me.LayoutControlItem63, Me.EmptySpaceItem6})
        Me.LayoutControlGroup19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup19.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup19.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup19.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup19.Text = "Email"
        '
        'LayoutControlItem59
        '
        Me.LayoutControlItem59.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem59.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem59.Control = Me.TextEdit36
        Me.LayoutControlItem59.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem59.Name = "ItemForFrom"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem59.Text = "From"
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem60
        '
        Me.LayoutControlItem60.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem60.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem60.Control = Me.TextEdit37
        Me.LayoutControlItem60.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem60.Name = "ItemForEmailPassword"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem60.Text = "Password"
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem61
        '
        Me.LayoutControlItem61.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem61.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem61.Control = Me.TextEdit38
        Me.LayoutControlItem61.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem61.Name = "ItemForEmailDisplayName"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem61.Text = "Display Name"
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem62.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem62.Control = Me.TextEdit39
        Me.LayoutControlItem62.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem62.Name = "ItemForEmailHost"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem62.Text = "Host"
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(108, 16)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem5.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(116, 108)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem63.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem63.Control = Me.CheckEdit6
        Me.LayoutControlItem63.Location = New System.Drawing.Point(116, 104)
        Me.LayoutControlItem63.Name = "ItemForSend Invoice Copy To Me"
        Me.LayoutControlItem63.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem63.Size = New System.Drawing.Size(198, 108)
        Me.LayoutControlItem63.Text = "Send Invoice Copy To Me"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem6.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(314, 104)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(61, 108)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem64
        '
        Me.LayoutControlItem64.Control = Me.LabelControl3
        Me.LayoutControlItem64.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem64.Name = "LayoutControlItem9"
        Me.LayoutControlItem64.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem64.Size = New System.Drawing.Size(399, 31)
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.TextVisible = False
        '
        'LayoutControlItem65
        '
        Me.LayoutControlItem65.Control = Me.TextEdit44
        Me.LayoutControlItem65.CustomizationFormText = "Expense"
        Me.LayoutControlItem65.Location = New System.Drawing.Point(0, 292)
        Me.LayoutControlItem65.Name = "ItemforexpensePrefix"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(399, 26)
        Me.LayoutControlItem65.Text = "Expense"
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutControlItem66
        '
        Me.LayoutControlItem66.Control = Me.TextEdit45
        Me.LayoutControlItem66.CustomizationFormText = "Expense"
        Me.LayoutControlItem66.Location = New System.Drawing.Point(0, 318)
        Me.LayoutControlItem66.Name = "ItemforexpensePrefix1"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(399, 47)
        Me.LayoutControlItem66.Text = "Expense"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(108, 13)
        '
        'DrateNex_OfficeDataSet5
        '
        Me.DrateNex_OfficeDataSet5.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet6
        '
        Me.DrateNex_OfficeDataSet6.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet7
        '
        Me.DrateNex_OfficeDataSet7.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(339, 450)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton4.TabIndex = 0
        Me.SimpleButton4.Text = "Save"
        '
        'DataLayoutControl4
        '
        Me.DataLayoutControl4.Controls.Add(Me.CheckEdit7)
        Me.DataLayoutControl4.Controls.Add(Me.LabelControl4)
        Me.DataLayoutControl4.Controls.Add(Me.SeparatorControl4)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit49)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit50)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit51)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit52)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit53)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit54)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit55)
        Me.DataLayoutControl4.Controls.Add(Me.PictureEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.MemoEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit56)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit57)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit58)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit59)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit60)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit61)
        Me.DataLayoutControl4.Controls.Add(Me.CheckEdit8)
        Me.DataLayoutControl4.Controls.Add(Me.SpinEdit4)
        Me.DataLayoutControl4.Controls.Add(Me.ComboBoxEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.MemoExEdit4)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit62)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit63)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit64)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit65)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit66)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit67)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit68)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit69)
        Me.DataLayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl4.Name = "DataLayoutControl4"
        Me.DataLayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1671, 116, 450, 400)
        Me.DataLayoutControl4.Root = Me.LayoutControlGroup20
        Me.DataLayoutControl4.Size = New System.Drawing.Size(419, 454)
        Me.DataLayoutControl4.TabIndex = 0
        Me.DataLayoutControl4.Text = "DataLayoutControl1"
        '
        'CheckEdit7
        '
        Me.CheckEdit7.Location = New System.Drawing.Point(24, 210)
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit7.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit7.Properties.Caption = "Customize identification"
        Me.CheckEdit7.Size = New System.Drawing.Size(165, 20)
        Me.CheckEdit7.StyleController = Me.DataLayoutControl4
        Me.CheckEdit7.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseImage = True
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl4.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(134, 19)
        Me.LabelControl4.StyleController = Me.DataLayoutControl4
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "Company Profile"
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(193, 210)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(3, 9, 9, 9)
        Me.SeparatorControl4.Size = New System.Drawing.Size(202, 20)
        Me.SeparatorControl4.TabIndex = 25
        '
        'TextEdit49
        '
        Me.TextEdit49.EditValue = resources.GetObject("TextEdit49.EditValue")
        Me.TextEdit49.Location = New System.Drawing.Point(142, 80)
        Me.TextEdit49.Name = "TextEdit49"
        Me.TextEdit49.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit49.Properties.Appearance.Options.UseFont = True
        Me.TextEdit49.Properties.NullValuePrompt = "eg: Royal Studio"
        Me.TextEdit49.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit49.Size = New System.Drawing.Size(149, 22)
        Me.TextEdit49.StyleController = Me.DataLayoutControl4
        Me.TextEdit49.TabIndex = 0
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider4.SetValidationRule(Me.TextEdit49, ConditionValidationRule3)
        Me.TextEdit49.Visible = False
        '
        'TextEdit50
        '
        Me.TextEdit50.EditValue = resources.GetObject("TextEdit50.EditValue")
        Me.TextEdit50.Location = New System.Drawing.Point(142, 132)
        Me.TextEdit50.Name = "TextEdit50"
        Me.TextEdit50.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit50.Properties.Appearance.Options.UseFont = True
        Me.TextEdit50.Size = New System.Drawing.Size(149, 22)
        Me.TextEdit50.StyleController = Me.DataLayoutControl4
        Me.TextEdit50.TabIndex = 2
        Me.TextEdit50.Visible = False
        '
        'TextEdit51
        '
        Me.TextEdit51.EditValue = resources.GetObject("TextEdit51.EditValue")
        Me.TextEdit51.Location = New System.Drawing.Point(142, 184)
        Me.TextEdit51.Name = "TextEdit51"
        Me.TextEdit51.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit51.Properties.Appearance.Options.UseFont = True
        Me.TextEdit51.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit51.StyleController = Me.DataLayoutControl4
        Me.TextEdit51.TabIndex = 4
        Me.TextEdit51.Visible = False
        '
        'TextEdit52
        '
        Me.TextEdit52.EditValue = resources.GetObject("TextEdit52.EditValue")
        Me.TextEdit52.Location = New System.Drawing.Point(142, 106)
        Me.TextEdit52.Name = "TextEdit52"
        Me.TextEdit52.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit52.Properties.Appearance.Options.UseFont = True
        Me.TextEdit52.Properties.ContextImage = CType(resources.GetObject("TextEdit52.Properties.ContextImage"), System.Drawing.Image)
        Me.TextEdit52.Size = New System.Drawing.Size(149, 22)
        Me.TextEdit52.StyleController = Me.DataLayoutControl4
        Me.TextEdit52.TabIndex = 1
        Me.TextEdit52.Visible = False
        '
        'TextEdit53
        '
        Me.TextEdit53.EditValue = resources.GetObject("TextEdit53.EditValue")
        Me.TextEdit53.Location = New System.Drawing.Point(145, 263)
        Me.TextEdit53.Name = "TextEdit53"
        Me.TextEdit53.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit53.Properties.Appearance.Options.UseFont = True
        Me.TextEdit53.Size = New System.Drawing.Size(67, 22)
        Me.TextEdit53.StyleController = Me.DataLayoutControl4
        Me.TextEdit53.TabIndex = 2
        Me.TextEdit53.Visible = False
        '
        'TextEdit54
        '
        Me.TextEdit54.EditValue = resources.GetObject("TextEdit54.EditValue")
        Me.TextEdit54.Location = New System.Drawing.Point(142, 80)
        Me.TextEdit54.Name = "TextEdit54"
        Me.TextEdit54.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit54.Properties.Appearance.Options.UseFont = True
        Me.TextEdit54.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit54.StyleController = Me.DataLayoutControl4
        Me.TextEdit54.TabIndex = 7
        '
        'TextEdit55
        '
        Me.TextEdit55.EditValue = resources.GetObject("TextEdit55.EditValue")
        Me.TextEdit55.Location = New System.Drawing.Point(142, 106)
        Me.TextEdit55.Name = "TextEdit55"
        Me.TextEdit55.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit55.Properties.Appearance.Options.UseFont = True
        Me.TextEdit55.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit55.StyleController = Me.DataLayoutControl4
        Me.TextEdit55.TabIndex = 8
        '
        'PictureEdit3
        '
        Me.PictureEdit3.EditValue = resources.GetObject("PictureEdit3.EditValue")
        Me.PictureEdit3.Location = New System.Drawing.Point(300, 80)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PictureEdit3.Properties.Appearance.Options.UseFont = True
        Me.PictureEdit3.Properties.NullText = "Logo"
        Me.PictureEdit3.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.PictureEdit3.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit3.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit3.Size = New System.Drawing.Size(95, 100)
        Me.PictureEdit3.StyleController = Me.DataLayoutControl4
        Me.PictureEdit3.TabIndex = 6
        Me.PictureEdit3.Visible = False
        '
        'MemoEdit3
        '
        Me.MemoEdit3.EditValue = resources.GetObject("MemoEdit3.EditValue")
        Me.MemoEdit3.Location = New System.Drawing.Point(142, 210)
        Me.MemoEdit3.Name = "MemoEdit3"
        Me.MemoEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoEdit3.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit3.Size = New System.Drawing.Size(253, 220)
        Me.MemoEdit3.StyleController = Me.DataLayoutControl4
        Me.MemoEdit3.TabIndex = 5
        Me.MemoEdit3.Visible = False
        '
        'TextEdit56
        '
        Me.TextEdit56.EditValue = resources.GetObject("TextEdit56.EditValue")
        Me.TextEdit56.Location = New System.Drawing.Point(142, 80)
        Me.TextEdit56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit56.Name = "TextEdit56"
        Me.TextEdit56.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit56.Properties.Appearance.Options.UseFont = True
        Me.TextEdit56.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit56.StyleController = Me.DataLayoutControl4
        Me.TextEdit56.TabIndex = 0
        Me.TextEdit56.Visible = False
        '
        'TextEdit57
        '
        Me.TextEdit57.EditValue = resources.GetObject("TextEdit57.EditValue")
        Me.TextEdit57.Location = New System.Drawing.Point(142, 106)
        Me.TextEdit57.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit57.Name = "TextEdit57"
        Me.TextEdit57.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit57.Properties.Appearance.Options.UseFont = True
        Me.TextEdit57.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextEdit57.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit57.StyleController = Me.DataLayoutControl4
        Me.TextEdit57.TabIndex = 1
        Me.TextEdit57.Visible = False
        '
        'TextEdit58
        '
        Me.TextEdit58.EditValue = resources.GetObject("TextEdit58.EditValue")
        Me.TextEdit58.Location = New System.Drawing.Point(142, 132)
        Me.TextEdit58.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit58.Name = "TextEdit58"
        Me.TextEdit58.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit58.Properties.Appearance.Options.UseFont = True
        Me.TextEdit58.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit58.StyleController = Me.DataLayoutControl4
        Me.TextEdit58.TabIndex = 2
        Me.TextEdit58.Visible = False
        '
        'TextEdit59
        '
        Me.TextEdit59.EditValue = resources.GetObject("TextEdit59.EditValue")
        Me.TextEdit59.Location = New System.Drawing.Point(142, 158)
        Me.TextEdit59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit59.Name = "TextEdit59"
        Me.TextEdit59.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit59.Properties.Appearance.Options.UseFont = True
        Me.TextEdit59.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit59.StyleController = Me.DataLayoutControl4
        Me.TextEdit59.TabIndex = 5
        Me.TextEdit59.Visible = False
        '
        'TextEdit60
        '
        Me.TextEdit60.EditValue = resources.GetObject("TextEdit60.EditValue")
        Me.TextEdit60.Location = New System.Drawing.Point(145, 289)
        Me.TextEdit60.Name = "TextEdit60"
        Me.TextEdit60.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit60.Properties.Appearance.Options.UseFont = True
        Me.TextEdit60.Size = New System.Drawing.Size(67, 22)
        Me.TextEdit60.StyleController = Me.DataLayoutControl4
        Me.TextEdit60.TabIndex = 3
        Me.TextEdit60.Visible = False
        '
        'TextEdit61
        '
        Me.TextEdit61.EditValue = resources.GetObject("TextEdit61.EditValue")
        Me.TextEdit61.Location = New System.Drawing.Point(145, 315)
        Me.TextEdit61.Name = "TextEdit61"
        Me.TextEdit61.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit61.Properties.Appearance.Options.UseFont = True
        Me.TextEdit61.Size = New System.Drawing.Size(67, 22)
        Me.TextEdit61.StyleController = Me.DataLayoutControl4
        Me.TextEdit61.TabIndex = 4
        Me.TextEdit61.Visible = False
        '
        'CheckEdit8
        '
        Me.CheckEdit8.EditValue = resources.GetObject("CheckEdit8.EditValue")
        Me.CheckEdit8.Location = New System.Drawing.Point(58, 187)
        Me.CheckEdit8.Name = "CheckEdit8"
        Me.CheckEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit8.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit8.Properties.Caption = "Send One Copy to Me"
        Me.CheckEdit8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit8.Size = New System.Drawing.Size(153, 20)
        Me.CheckEdit8.StyleController = Me.DataLayoutControl4
        Me.CheckEdit8.TabIndex = 5
        Me.CheckEdit8.Visible = False
        '
        'SpinEdit4
        '
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit4.Location = New System.Drawing.Point(145, 237)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit4.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit4.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.SpinEdit4.Properties.Mask.EditMask = "N0"
        Me.SpinEdit4.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SpinEdit4.Size = New System.Drawing.Size(67, 22)
        Me.SpinEdit4.StyleController = Me.DataLayoutControl4
        Me.SpinEdit4.TabIndex = 1
        Me.SpinEdit4.Visible = False
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.EditValue = resources.GetObject("ComboBoxEdit3.EditValue")
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(142, 158)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ComboBoxEdit3.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Properties.Sorted = True
        Me.ComboBoxEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(149, 22)
        Me.ComboBoxEdit3.StyleController = Me.DataLayoutControl4
        Me.ComboBoxEdit3.TabIndex = 3
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider4.SetValidationRule(Me.ComboBoxEdit3, ConditionValidationRule4)
        Me.ComboBoxEdit3.Visible = False
        '
        'MemoExEdit4
        '
        Me.MemoExEdit4.EditValue = resources.GetObject("MemoExEdit4.EditValue")
        Me.MemoExEdit4.Location = New System.Drawing.Point(142, 132)
        Me.MemoExEdit4.MenuManager = Me.BarManager5
        Me.MemoExEdit4.Name = "MemoExEdit4"
        Me.MemoExEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoExEdit4.Properties.Appearance.Options.UseFont = True
        Me.MemoExEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit4.Size = New System.Drawing.Size(253, 22)
        Me.MemoExEdit4.StyleController = Me.DataLayoutControl4
        Me.MemoExEdit4.TabIndex = 9
        '
        'BarManager5
        '
        Me.BarManager5.DockControls.Add(Me.BarDockControl13)
        Me.BarManager5.DockControls.Add(Me.BarDockControl14)
        Me.BarManager5.DockControls.Add(Me.BarDockControl15)
        Me.BarManager5.DockControls.Add(Me.BarDockControl16)
        Me.BarManager5.Form = Me
        Me.BarManager5.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4})
        Me.BarManager5.MaxItemId = 1
        '
        'BarDockControl13
        '
        Me.BarDockControl13.CausesValidation = False
        Me.BarDockControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl13.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl13.Manager = Me.BarManager5
        Me.BarDockControl13.Size = New System.Drawing.Size(420, 0)
        '
        'BarDockControl14
        '
        Me.BarDockControl14.CausesValidation = False
        Me.BarDockControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl14.Location = New System.Drawing.Point(0, 482)
        Me.BarDockControl14.Manager = Me.BarManager5
        Me.BarDockControl14.Size = New System.Drawing.Size(420, 0)
        '
        'BarDockControl15
        '
        Me.BarDockControl15.CausesValidation = False
        Me.BarDockControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl15.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl15.Manager = Me.BarManager5
        Me.BarDockControl15.Size = New System.Drawing.Size(0, 482)
        '
        'BarDockControl16
        '
        Me.BarDockControl16.CausesValidation = False
        Me.BarDockControl16.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl16.Location = New System.Drawing.Point(420, 0)
        Me.BarDockControl16.Manager = Me.BarManager5
        Me.BarDockControl16.Size = New System.Drawing.Size(0, 482)
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem1"
        Me.BarButtonItem4.Id = 0
        Me.BarButtonItem4.Name = "BarButtonItem4"
    End Sub

End Class
