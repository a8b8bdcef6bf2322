Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.MemoEdit1.Size = New System.Drawing.Size(260, 78)
        Me.MemoEdit1.StyleController = Me.DataLayoutControl2
        Me.MemoEdit1.TabIndex = 5
        Me.MemoEdit1.Visible = False
        '
        'TextEdit18
        '
        Me.TextEdit18.Location = New System.Drawing.Point(135, 80)
        Me.TextEdit18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit18.StyleController = Me.DataLayoutControl2
        Me.TextEdit18.TabIndex = 0
        Me.TextEdit18.Visible = False
        '
        'TextEdit19
        '
        Me.TextEdit19.Location = New System.Drawing.Point(135, 106)
        Me.TextEdit19.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextEdit19.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit19.StyleController = Me.DataLayoutControl2
        Me.TextEdit19.TabIndex = 1
        Me.TextEdit19.Visible = False
        '
        'TextEdit20
        '
        Me.TextEdit20.Location = New System.Drawing.Point(135, 132)
        Me.TextEdit20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit20.StyleController = Me.DataLayoutControl2
        Me.TextEdit20.TabIndex = 2
        Me.TextEdit20.Visible = False
        '
        'TextEdit21
        '
        Me.TextEdit21.Location = New System.Drawing.Point(135, 158)
        Me.TextEdit21.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit21.Properties.Appearance.Options.UseFont = True
        Me.TextEdit21.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit21.StyleController = Me.DataLayoutControl2
        Me.TextEdit21.TabIndex = 5
        Me.TextEdit21.Visible = False
        '
        'TextEdit22
        '
        Me.TextEdit22.Location = New System.Drawing.Point(138, 237)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit22.StyleController = Me.DataLayoutControl2
        Me.TextEdit22.TabIndex = 3
        Me.TextEdit22.Visible = False
        '
        'TextEdit23
        '
        Me.TextEdit23.Location = New System.Drawing.Point(138, 263)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit23.StyleController = Me.DataLayoutControl2
        Me.TextEdit23.TabIndex = 4
        Me.TextEdit23.Visible = False
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Location = New System.Drawing.Point(140, 187)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit4.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4.Properties.Caption = "Send One Copy to Me"
        Me.CheckEdit4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit4.Size = New System.Drawing.Size(194, 20)
        Me.CheckEdit4.StyleController = Me.DataLayoutControl2
        Me.CheckEdit4.TabIndex = 5
        Me.CheckEdit4.Visible = False
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(138, 185)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.SpinEdit2.Properties.Mask.EditMask = "N0"
        Me.SpinEdit2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SpinEdit2.Size = New System.Drawing.Size(64, 22)
        Me.SpinEdit2.StyleController = Me.DataLayoutControl2
        Me.SpinEdit2.TabIndex = 1
        Me.SpinEdit2.Visible = False
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(135, 158)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Sorted = True
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(146, 22)
        Me.ComboBoxEdit1.StyleController = Me.DataLayoutControl2
        Me.ComboBoxEdit1.TabIndex = 3
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.ComboBoxEdit1, ConditionValidationRule4)
        Me.ComboBoxEdit1.Visible = False
        '
        'MemoExEdit2
        '
        Me.MemoExEdit2.Location = New System.Drawing.Point(135, 132)
        Me.MemoExEdit2.MenuManager = Me.BarManager2
        Me.MemoExEdit2.Name = "MemoExEdit2"
        Me.MemoExEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoExEdit2.Properties.Appearance.Options.UseFont = True
        Me.MemoExEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit2.Size = New System.Drawing.Size(260, 22)
        Me.MemoExEdit2.StyleController = Me.DataLayoutControl2
        Me.MemoExEdit2.TabIndex = 9
        '
        'TextEdit24
        '
        Me.TextEdit24.Location = New System.Drawing.Point(317, 185)
        Me.TextEdit24.MenuManager = Me.BarManager2
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit24.Properties.Mask.EditMask = "N0"
        Me.TextEdit24.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit24.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit24.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit24.StyleController = Me.DataLayoutControl2
        Me.TextEdit24.TabIndex = 32
        Me.TextEdit24.Visible = False
        '
        'TextEdit25
        '
        Me.TextEdit25.Location = New System.Drawing.Point(317, 209)
        Me.TextEdit25.MenuManager = Me.BarManager2
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit25.Properties.Mask.EditMask = "N0"
        Me.TextEdit25.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit25.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit25.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit25.StyleController = Me.DataLayoutControl2
        Me.TextEdit25.TabIndex = 34
        Me.TextEdit25.Visible = False
        '
        'TextEdit26
        '
        Me.TextEdit26.Location = New System.Drawing.Point(123, 304)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit26.StyleController = Me.DataLayoutControl2
        Me.TextEdit26.TabIndex = 4
        '
        'TextEdit27
        '
        Me.TextEdit27.Location = New System.Drawing.Point(123, 330)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit27.StyleController = Me.DataLayoutControl2
        Me.TextEdit27.TabIndex = 4
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup8.GroupBordersVisible = False
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup9, Me.LayoutControlItem39, Me.LayoutControlItem40})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup8.Name = "Root"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(419, 385)
        Me.LayoutControlGroup8.TextVisible = False
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.AllowDrawBackground = False
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup2, Me.LayoutControlItem38})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(399, 292)
        '
        'TabbedControlGroup2
        '
        Me.TabbedControlGroup2.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup2.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup2.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup2.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup2.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup2.Location = New System.Drawing.Point(0, 31)
        Me.TabbedControlGroup2.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup2.SelectedTabPage = Me.LayoutControlGroup10
        Me.TabbedControlGroup2.SelectedTabPageIndex = 1
        Me.TabbedControlGroup2.Size = New System.Drawing.Size(399, 261)
        Me.TabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup12, Me.LayoutControlGroup10, Me.LayoutControlGroup13})
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlGroup11})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup10.Text = "Extra"
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem14.Control = Me.TextEdit16
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "ItemForNotes"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem14.Text = "Notes"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem15.Control = Me.TextEdit17
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem15.Name = "ItemForExtraLine"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem15.Text = "Extra Line"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem16.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem16.Control = Me.MemoExEdit2
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem16.Name = "ItemForTearm&Condition"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem16.Text = "Tearm && Condition"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.SeparatorControl2
        Me.LayoutControlItem17.CustomizationFormText = "Identification"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(212, 78)
        Me.LayoutControlItem17.Name = "LayoutControlItem7"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(163, 24)
        Me.LayoutControlItem17.Text = "Invoice"
        Me.LayoutControlItem17.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.CheckEdit3
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem18.Name = "LayoutControlItem11"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem25})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup11.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(375, 110)
        Me.LayoutControlGroup11.TextVisible = False
        Me.LayoutControlGroup11.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem19.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem19.Control = Me.SpinEdit2
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "ItemForInvoice Length"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem19.Text = "Length"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem20.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem20.Control = Me.TextEdit15
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem20.Name = "ItemForPrefix"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem20.Text = "Sale"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem21.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem21.Control = Me.TextEdit23
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem21.Name = "ItemForExpense Prefix"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem21.Text = "Expense"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem22.Control = Me.TextEdit22
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem22.Name = "ItemForReceipt Prefix"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem22.Text = "Receipt"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.TextEdit24
        Me.LayoutControlItem23.Location = New System.Drawing.Point(179, 0)
        Me.LayoutControlItem23.Name = "ItemForNew Sale Last"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(190, 24)
        Me.LayoutControlItem23.Text = " Sale Sequence"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.TextEdit25
        Me.LayoutControlItem25.Location = New System.Drawing.Point(179, 24)
        Me.LayoutControlItem25.Name = "ItemForNew Expense Last"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(190, 80)
        Me.LayoutControlItem25.Text = "Expense Sequence"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlGroup12
        '
        Me.LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32})
        Me.LayoutControlGroup12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup12.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup12.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup12.Text = "Details"
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.AllowHtmlStringInCaption = True
        Me.LayoutControlItem26.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem26.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem26.Control = Me.TextEdit11
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem26.Name = "ItemForCompanyName"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem26.Text = "Company  Name<color=red>*</color>"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem27.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem27.Control = Me.TextEdit14
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem27.Name = "ItemForPhone"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem27.Text = "Phone"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem28.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem28.Control = Me.TextEdit12
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem28.Name = "ItemForCompany GST-Tin"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem28.Text = "GST-Tin No"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem29.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem29.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem29.Name = "ItemForCompanyState"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem29.Text = "State"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem30.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem30.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem30.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem30.Control = Me.MemoEdit1
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem30.MinSize = New System.Drawing.Size(105, 20)
        Me.LayoutControlItem30.Name = "ItemForCompanyAddress"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(375, 82)
        Me.LayoutControlItem30.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem30.Text = "Address"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem31.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem31.Control = Me.PictureEdit1
        Me.LayoutControlItem31.Location = New System.Drawing.Point(261, 0)
        Me.LayoutControlItem31.Name = "ItemForLogo"
        Me.LayoutControlItem31.Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(114, 104)
        Me.LayoutControlItem31.StartNewLine = True
        Me.LayoutControlItem31.Text = "Logo"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem32.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem32.Control = Me.TextEdit13
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem32.Name = "ItemForPan No"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem32.Text = "Pan No"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlGroup13
        '
        Me.LayoutControlGroup13.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem33, Me.LayoutControlItem34, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.EmptySpaceItem3, Me.LayoutControlItem37, Me.EmptySpaceItem4})
        Me.LayoutControlGroup13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup13.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup13.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup13.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup13.Text = "Email"
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem33.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem33.Control = Me.TextEdit18
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem33.Name = "ItemForFrom"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem33.Text = "From"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem34.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem34.Control = Me.TextEdit19
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem34.Name = "ItemForEmailPassword"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem34.Text = "Password"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem35.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem35.Control = Me.TextEdit20
        Me.LayoutControlItem35.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem35.Name = "ItemForEmailDisplayName"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem35.Text = "Display Name"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(108, 16)
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem36.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem36.Control = Me.TextEdit21
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem36.Name = "ItemForEmailHost"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem36.Text = "Host"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(108, 16)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem3.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(116, 108)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem37.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem37.Control = Me.CheckEdit4
        Me.LayoutControlItem37.Location = New System.Drawing.Point(116, 104)
        Me.LayoutControlItem37.Name = "ItemForSend Invoice Copy To Me"
        Me.LayoutControlItem37.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem37.Size = New System.Drawing.Size(198, 108)
        Me.LayoutControlItem37.Text = "Send Invoice Copy To Me"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem4.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(314, 104)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(61, 108)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.LabelControl1
        Me.LayoutControlItem38.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem38.Name = "LayoutControlItem9"
        Me.LayoutControlItem38.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem38.Size = New System.Drawing.Size(399, 31)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.TextEdit26
        Me.LayoutControlItem39.CustomizationFormText = "Expense"
    End Sub
End Class
