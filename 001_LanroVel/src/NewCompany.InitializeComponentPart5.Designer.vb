Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 292)
        Me.LayoutControlItem39.Name = "ItemforexpensePrefix"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(399, 26)
        Me.LayoutControlItem39.Text = "Expense"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(108, 13)
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.TextEdit27
        Me.LayoutControlItem40.CustomizationFormText = "Expense"
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 318)
        Me.LayoutControlItem40.Name = "ItemforexpensePrefix1"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(399, 47)
        Me.LayoutControlItem40.Text = "Expense"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(108, 13)
        '
        'DrateNex_OfficeDataSet4
        '
        Me.DrateNex_OfficeDataSet4.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(336, 381)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton3.TabIndex = 0
        Me.SimpleButton3.Text = "Save"
        '
        'DataLayoutControl3
        '
        Me.DataLayoutControl3.Controls.Add(Me.CheckEdit5)
        Me.DataLayoutControl3.Controls.Add(Me.LabelControl3)
        Me.DataLayoutControl3.Controls.Add(Me.SeparatorControl3)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit29)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit30)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit31)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit32)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit33)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit34)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit35)
        Me.DataLayoutControl3.Controls.Add(Me.PictureEdit2)
        Me.DataLayoutControl3.Controls.Add(Me.MemoEdit2)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit36)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit37)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit38)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit39)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit40)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit41)
        Me.DataLayoutControl3.Controls.Add(Me.CheckEdit6)
        Me.DataLayoutControl3.Controls.Add(Me.SpinEdit3)
        Me.DataLayoutControl3.Controls.Add(Me.ComboBoxEdit2)
        Me.DataLayoutControl3.Controls.Add(Me.MemoExEdit3)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit42)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit43)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit44)
        Me.DataLayoutControl3.Controls.Add(Me.TextEdit45)
        Me.DataLayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl3.Name = "DataLayoutControl3"
        Me.DataLayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1671, 116, 450, 400)
        Me.DataLayoutControl3.Root = Me.LayoutControlGroup14
        Me.DataLayoutControl3.Size = New System.Drawing.Size(419, 385)
        Me.DataLayoutControl3.TabIndex = 0
        Me.DataLayoutControl3.Text = "DataLayoutControl1"
        '
        'CheckEdit5
        '
        Me.CheckEdit5.Location = New System.Drawing.Point(24, 158)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit5.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit5.Properties.Caption = "Customize identification"
        Me.CheckEdit5.Size = New System.Drawing.Size(208, 20)
        Me.CheckEdit5.StyleController = Me.DataLayoutControl3
        Me.CheckEdit5.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseImage = True
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl3.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(134, 19)
        Me.LabelControl3.StyleController = Me.DataLayoutControl3
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Company Profile"
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Location = New System.Drawing.Point(236, 158)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(3, 9, 9, 9)
        Me.SeparatorControl3.Size = New System.Drawing.Size(159, 20)
        Me.SeparatorControl3.TabIndex = 25
        '
        'TextEdit29
        '
        Me.TextEdit29.Location = New System.Drawing.Point(135, 80)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit29.Properties.Appearance.Options.UseFont = True
        Me.TextEdit29.Properties.NullValuePrompt = "eg: Royal Studio"
        Me.TextEdit29.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit29.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit29.StyleController = Me.DataLayoutControl3
        Me.TextEdit29.TabIndex = 0
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider3.SetValidationRule(Me.TextEdit29, ConditionValidationRule5)
        Me.TextEdit29.Visible = False
        '
        'TextEdit30
        '
        Me.TextEdit30.Location = New System.Drawing.Point(135, 132)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit30.StyleController = Me.DataLayoutControl3
        Me.TextEdit30.TabIndex = 2
        Me.TextEdit30.Visible = False
        '
        'TextEdit31
        '
        Me.TextEdit31.Location = New System.Drawing.Point(135, 184)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit31.StyleController = Me.DataLayoutControl3
        Me.TextEdit31.TabIndex = 4
        Me.TextEdit31.Visible = False
        '
        'TextEdit32
        '
        Me.TextEdit32.Location = New System.Drawing.Point(135, 106)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.ContextImage = CType(resources.GetObject("TextEdit32.Properties.ContextImage"), System.Drawing.Image)
        Me.TextEdit32.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit32.StyleController = Me.DataLayoutControl3
        Me.TextEdit32.TabIndex = 1
        Me.TextEdit32.Visible = False
        '
        'TextEdit33
        '
        Me.TextEdit33.Location = New System.Drawing.Point(138, 211)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit33.StyleController = Me.DataLayoutControl3
        Me.TextEdit33.TabIndex = 2
        Me.TextEdit33.Visible = False
        '
        'TextEdit34
        '
        Me.TextEdit34.Location = New System.Drawing.Point(135, 80)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit34.Properties.Appearance.Options.UseFont = True
        Me.TextEdit34.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit34.StyleController = Me.DataLayoutControl3
        Me.TextEdit34.TabIndex = 7
        '
        'TextEdit35
        '
        Me.TextEdit35.Location = New System.Drawing.Point(135, 106)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit35.StyleController = Me.DataLayoutControl3
        Me.TextEdit35.TabIndex = 8
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Location = New System.Drawing.Point(290, 80)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PictureEdit2.Properties.Appearance.Options.UseFont = True
        Me.PictureEdit2.Properties.NullText = "Logo"
        Me.PictureEdit2.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.PictureEdit2.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit2.Size = New System.Drawing.Size(105, 100)
        Me.PictureEdit2.StyleController = Me.DataLayoutControl3
        Me.PictureEdit2.TabIndex = 6
        Me.PictureEdit2.Visible = False
        '
        'MemoEdit2
        '
        Me.MemoEdit2.Location = New System.Drawing.Point(135, 210)
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoEdit2.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit2.Size = New System.Drawing.Size(260, 78)
        Me.MemoEdit2.StyleController = Me.DataLayoutControl3
        Me.MemoEdit2.TabIndex = 5
        Me.MemoEdit2.Visible = False
        '
        'TextEdit36
        '
        Me.TextEdit36.Location = New System.Drawing.Point(135, 80)
        Me.TextEdit36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit36.Properties.Appearance.Options.UseFont = True
        Me.TextEdit36.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit36.StyleController = Me.DataLayoutControl3
        Me.TextEdit36.TabIndex = 0
        Me.TextEdit36.Visible = False
        '
        'TextEdit37
        '
        Me.TextEdit37.Location = New System.Drawing.Point(135, 106)
        Me.TextEdit37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit37.Properties.Appearance.Options.UseFont = True
        Me.TextEdit37.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextEdit37.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit37.StyleController = Me.DataLayoutControl3
        Me.TextEdit37.TabIndex = 1
        Me.TextEdit37.Visible = False
        '
        'TextEdit38
        '
        Me.TextEdit38.Location = New System.Drawing.Point(135, 132)
        Me.TextEdit38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit38.Name = "TextEdit38"
        Me.TextEdit38.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit38.Properties.Appearance.Options.UseFont = True
        Me.TextEdit38.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit38.StyleController = Me.DataLayoutControl3
        Me.TextEdit38.TabIndex = 2
        Me.TextEdit38.Visible = False
        '
        'TextEdit39
        '
        Me.TextEdit39.Location = New System.Drawing.Point(135, 158)
        Me.TextEdit39.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit39.Name = "TextEdit39"
        Me.TextEdit39.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit39.Properties.Appearance.Options.UseFont = True
        Me.TextEdit39.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit39.StyleController = Me.DataLayoutControl3
        Me.TextEdit39.TabIndex = 5
        Me.TextEdit39.Visible = False
        '
        'TextEdit40
        '
        Me.TextEdit40.Location = New System.Drawing.Point(138, 237)
        Me.TextEdit40.Name = "TextEdit40"
        Me.TextEdit40.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit40.Properties.Appearance.Options.UseFont = True
        Me.TextEdit40.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit40.StyleController = Me.DataLayoutControl3
        Me.TextEdit40.TabIndex = 3
        Me.TextEdit40.Visible = False
        '
        'TextEdit41
        '
        Me.TextEdit41.Location = New System.Drawing.Point(138, 263)
        Me.TextEdit41.Name = "TextEdit41"
        Me.TextEdit41.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit41.Properties.Appearance.Options.UseFont = True
        Me.TextEdit41.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit41.StyleController = Me.DataLayoutControl3
        Me.TextEdit41.TabIndex = 4
        Me.TextEdit41.Visible = False
        '
        'CheckEdit6
        '
        Me.CheckEdit6.Location = New System.Drawing.Point(140, 187)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit6.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit6.Properties.Caption = "Send One Copy to Me"
        Me.CheckEdit6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit6.Size = New System.Drawing.Size(194, 20)
        Me.CheckEdit6.StyleController = Me.DataLayoutControl3
        Me.CheckEdit6.TabIndex = 5
        Me.CheckEdit6.Visible = False
        '
        'SpinEdit3
        '
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.Location = New System.Drawing.Point(138, 185)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit3.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit3.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.SpinEdit3.Properties.Mask.EditMask = "N0"
        Me.SpinEdit3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SpinEdit3.Size = New System.Drawing.Size(64, 22)
        Me.SpinEdit3.StyleController = Me.DataLayoutControl3
        Me.SpinEdit3.TabIndex = 1
        Me.SpinEdit3.Visible = False
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(135, 158)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Sorted = True
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(146, 22)
        Me.ComboBoxEdit2.StyleController = Me.DataLayoutControl3
        Me.ComboBoxEdit2.TabIndex = 3
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider3.SetValidationRule(Me.ComboBoxEdit2, ConditionValidationRule6)
        Me.ComboBoxEdit2.Visible = False
        '
        'MemoExEdit3
        '
        Me.MemoExEdit3.Location = New System.Drawing.Point(135, 132)
        Me.MemoExEdit3.MenuManager = Me.BarManager3
        Me.MemoExEdit3.Name = "MemoExEdit3"
        Me.MemoExEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoExEdit3.Properties.Appearance.Options.UseFont = True
        Me.MemoExEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit3.Size = New System.Drawing.Size(260, 22)
        Me.MemoExEdit3.StyleController = Me.DataLayoutControl3
        Me.MemoExEdit3.TabIndex = 9
        '
        'TextEdit42
        '
        Me.TextEdit42.Location = New System.Drawing.Point(317, 185)
        Me.TextEdit42.MenuManager = Me.BarManager3
        Me.TextEdit42.Name = "TextEdit42"
        Me.TextEdit42.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit42.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit42.Properties.Mask.EditMask = "N0"
        Me.TextEdit42.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit42.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit42.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit42.StyleController = Me.DataLayoutControl3
        Me.TextEdit42.TabIndex = 32
        Me.TextEdit42.Visible = False
        '
        'TextEdit43
        '
        Me.TextEdit43.Location = New System.Drawing.Point(317, 209)
        Me.TextEdit43.MenuManager = Me.BarManager3
        Me.TextEdit43.Name = "TextEdit43"
        Me.TextEdit43.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit43.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit43.Properties.Mask.EditMask = "N0"
        Me.TextEdit43.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit43.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit43.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit43.StyleController = Me.DataLayoutControl3
        Me.TextEdit43.TabIndex = 34
        Me.TextEdit43.Visible = False
        '
        'TextEdit44
        '
        Me.TextEdit44.Location = New System.Drawing.Point(123, 304)
        Me.TextEdit44.Name = "TextEdit44"
        Me.TextEdit44.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit44.Properties.Appearance.Options.UseFont = True
        Me.TextEdit44.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit44.StyleController = Me.DataLayoutControl3
        Me.TextEdit44.TabIndex = 4
        '
        'TextEdit45
        '
        Me.TextEdit45.Location = New System.Drawing.Point(123, 330)
        Me.TextEdit45.Name = "TextEdit45"
        Me.TextEdit45.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit45.Properties.Appearance.Options.UseFont = True
        Me.TextEdit45.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit45.StyleController = Me.DataLayoutControl3
        Me.TextEdit45.TabIndex = 4
        '
        'LayoutControlGroup14
        '
        Me.LayoutControlGroup14.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup14.GroupBordersVisible = False
        Me.LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup15, Me.LayoutControlItem65, Me.LayoutControlItem66})
        Me.LayoutControlGroup14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup14.Name = "Root"
        Me.LayoutControlGroup14.Size = New System.Drawing.Size(419, 385)
        Me.LayoutControlGroup14.TextVisible = False
        '
        'LayoutControlGroup15
        '
        Me.LayoutControlGroup15.AllowDrawBackground = False
        Me.LayoutControlGroup15.GroupBordersVisible = False
        Me.LayoutControlGroup15.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup3, Me.LayoutControlItem64})
        Me.LayoutControlGroup15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup15.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup15.Size = New System.Drawing.Size(399, 292)
        '
        'TabbedControlGroup3
        '
        Me.TabbedControlGroup3.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup3.Location = New System.Drawing.Point(0, 31)
        Me.TabbedControlGroup3.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup3.SelectedTabPage = Me.LayoutControlGroup16
        Me.TabbedControlGroup3.SelectedTabPageIndex = 1
        Me.TabbedControlGroup3.Size = New System.Drawing.Size(399, 261)
        Me.TabbedControlGroup3.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup18, Me.LayoutControlGroup16, Me.LayoutControlGroup19})
        '
        'LayoutControlGroup16
        '
        Me.LayoutControlGroup16.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem41, Me.LayoutControlItem42, Me.LayoutControlItem43, Me.LayoutControlItem44, Me.LayoutControlGroup17})
        Me.LayoutControlGroup16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup16.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup16.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup16.Text = "Extra"
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem24.Control = Me.TextEdit34
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "ItemForNotes"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem24.Text = "Notes"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem41.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem41.Control = Me.TextEdit35
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem41.Name = "ItemForExtraLine"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem41.Text = "Extra Line"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem42.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem42.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem42.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem42.Control = Me.MemoExEdit3
        Me.LayoutControlItem42.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem42.Name = "ItemForTearm&Condition"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem42.Text = "Tearm && Condition"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.SeparatorControl3
        Me.LayoutControlItem43.CustomizationFormText = "Identification"
        Me.LayoutControlItem43.Location = New System.Drawing.Point(212, 78)
        Me.LayoutControlItem43.Name = "LayoutControlItem7"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(163, 24)
        Me.LayoutControlItem43.Text = "Invoice"
        Me.LayoutControlItem43.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextToControlDistance = 0
        Me.LayoutControlItem43.TextVisible = False
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.CheckEdit5
        Me.LayoutControlItem44.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem44.Name = "LayoutControlItem11"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextVisible = False
        '
        'LayoutControlGroup17
        '
        Me.LayoutControlGroup17.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem45, Me.LayoutControlItem46, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.LayoutControlItem51})
        Me.LayoutControlGroup17.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlGroup17.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup17.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup17.Size = New System.Drawing.Size(375, 110)
        Me.LayoutControlGroup17.TextVisible = False
        Me.LayoutControlGroup17.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem45
        '
        Me.LayoutControlItem45.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem45.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem45.Control = Me.SpinEdit3
        Me.LayoutControlItem45.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem45.Name = "ItemForInvoice Length"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem45.Text = "Length"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem46.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem46.Control = Me.TextEdit33
        Me.LayoutControlItem46.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem46.Name = "ItemForPrefix"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem46.Text = "Sale"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem47.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem47.Control = Me.TextEdit41
        Me.LayoutControlItem47.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem47.Name = "ItemForExpense Prefix"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem47.Text = "Expense"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem48.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem48.Control = Me.TextEdit40
        Me.LayoutControlItem48.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem48.Name = "ItemForReceipt Prefix"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem48.Text = "Receipt"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.TextEdit42
        Me.LayoutControlItem49.Location = New System.Drawing.Point(179, 0)
        Me.LayoutControlItem49.Name = "ItemForNew Sale Last"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(190, 24)
        Me.LayoutControlItem49.Text = " Sale Sequence"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.TextEdit43
        Me.LayoutControlItem51.Location = New System.Drawing.Point(179, 24)
        Me.LayoutControlItem51.Name = "ItemForNew Expense Last"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(190, 80)
        Me.LayoutControlItem51.Text = "Expense Sequence"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlGroup18
        '
        Me.LayoutControlGroup18.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem52, Me.LayoutControlItem53, Me.LayoutControlItem54, Me.LayoutControlItem55, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.LayoutControlItem58})
        Me.LayoutControlGroup18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup18.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup18.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup18.Text = "Details"
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.AllowHtmlStringInCaption = True
        Me.LayoutControlItem52.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
