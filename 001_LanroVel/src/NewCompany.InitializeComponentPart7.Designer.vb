Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Me.TextEdit62.EditValue = resources.GetObject("TextEdit62.EditValue")
        Me.TextEdit62.Location = New System.Drawing.Point(334, 237)
        Me.TextEdit62.MenuManager = Me.BarManager5
        Me.TextEdit62.Name = "TextEdit62"
        Me.TextEdit62.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit62.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit62.Properties.Mask.EditMask = "N0"
        Me.TextEdit62.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit62.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit62.Size = New System.Drawing.Size(58, 20)
        Me.TextEdit62.StyleController = Me.DataLayoutControl4
        Me.TextEdit62.TabIndex = 32
        Me.TextEdit62.Visible = False
        '
        'TextEdit63
        '
        Me.TextEdit63.EditValue = resources.GetObject("TextEdit63.EditValue")
        Me.TextEdit63.Location = New System.Drawing.Point(334, 261)
        Me.TextEdit63.MenuManager = Me.BarManager5
        Me.TextEdit63.Name = "TextEdit63"
        Me.TextEdit63.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit63.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit63.Properties.Mask.EditMask = "N0"
        Me.TextEdit63.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit63.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit63.Size = New System.Drawing.Size(58, 20)
        Me.TextEdit63.StyleController = Me.DataLayoutControl4
        Me.TextEdit63.TabIndex = 33
        Me.TextEdit63.Visible = False
        '
        'TextEdit64
        '
        Me.TextEdit64.EditValue = resources.GetObject("TextEdit64.EditValue")
        Me.TextEdit64.Location = New System.Drawing.Point(334, 285)
        Me.TextEdit64.MenuManager = Me.BarManager5
        Me.TextEdit64.Name = "TextEdit64"
        Me.TextEdit64.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit64.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit64.Properties.Mask.EditMask = "N0"
        Me.TextEdit64.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit64.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit64.Size = New System.Drawing.Size(58, 20)
        Me.TextEdit64.StyleController = Me.DataLayoutControl4
        Me.TextEdit64.TabIndex = 34
        Me.TextEdit64.Visible = False
        '
        'TextEdit65
        '
        Me.TextEdit65.EditValue = resources.GetObject("TextEdit65.EditValue")
        Me.TextEdit65.Location = New System.Drawing.Point(145, 367)
        Me.TextEdit65.Name = "TextEdit65"
        Me.TextEdit65.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit65.Properties.Appearance.Options.UseFont = True
        Me.TextEdit65.Size = New System.Drawing.Size(67, 22)
        Me.TextEdit65.StyleController = Me.DataLayoutControl4
        Me.TextEdit65.TabIndex = 4
        Me.TextEdit65.Visible = False
        '
        'TextEdit66
        '
        Me.TextEdit66.EditValue = resources.GetObject("TextEdit66.EditValue")
        Me.TextEdit66.Location = New System.Drawing.Point(145, 341)
        Me.TextEdit66.Name = "TextEdit66"
        Me.TextEdit66.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit66.Properties.Appearance.Options.UseFont = True
        Me.TextEdit66.Size = New System.Drawing.Size(67, 22)
        Me.TextEdit66.StyleController = Me.DataLayoutControl4
        Me.TextEdit66.TabIndex = 4
        Me.TextEdit66.Visible = False
        '
        'TextEdit67
        '
        Me.TextEdit67.EditValue = resources.GetObject("TextEdit67.EditValue")
        Me.TextEdit67.Location = New System.Drawing.Point(334, 309)
        Me.TextEdit67.MenuManager = Me.BarManager6
        Me.TextEdit67.Name = "TextEdit67"
        Me.TextEdit67.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit67.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit67.Properties.Mask.EditMask = "N0"
        Me.TextEdit67.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit67.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit67.Size = New System.Drawing.Size(58, 20)
        Me.TextEdit67.StyleController = Me.DataLayoutControl4
        Me.TextEdit67.TabIndex = 33
        Me.TextEdit67.Visible = False
        '
        'BarManager6
        '
        Me.BarManager6.DockControls.Add(Me.BarDockControl17)
        Me.BarManager6.DockControls.Add(Me.BarDockControl18)
        Me.BarManager6.DockControls.Add(Me.BarDockControl19)
        Me.BarManager6.DockControls.Add(Me.BarDockControl20)
        Me.BarManager6.Form = Me
        Me.BarManager6.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5})
        Me.BarManager6.MaxItemId = 1
        '
        'BarDockControl17
        '
        Me.BarDockControl17.CausesValidation = False
        Me.BarDockControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl17.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl17.Manager = Me.BarManager6
        Me.BarDockControl17.Size = New System.Drawing.Size(420, 0)
        '
        'BarDockControl18
        '
        Me.BarDockControl18.CausesValidation = False
        Me.BarDockControl18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl18.Location = New System.Drawing.Point(0, 482)
        Me.BarDockControl18.Manager = Me.BarManager6
        Me.BarDockControl18.Size = New System.Drawing.Size(420, 0)
        '
        'BarDockControl19
        '
        Me.BarDockControl19.CausesValidation = False
        Me.BarDockControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl19.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl19.Manager = Me.BarManager6
        Me.BarDockControl19.Size = New System.Drawing.Size(0, 482)
        '
        'BarDockControl20
        '
        Me.BarDockControl20.CausesValidation = False
        Me.BarDockControl20.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl20.Location = New System.Drawing.Point(420, 0)
        Me.BarDockControl20.Manager = Me.BarManager6
        Me.BarDockControl20.Size = New System.Drawing.Size(0, 482)
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem1"
        Me.BarButtonItem5.Id = 0
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'TextEdit68
        '
        Me.TextEdit68.EditValue = resources.GetObject("TextEdit68.EditValue")
        Me.TextEdit68.Location = New System.Drawing.Point(142, 158)
        Me.TextEdit68.Name = "TextEdit68"
        Me.TextEdit68.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit68.Properties.Appearance.Options.UseFont = True
        Me.TextEdit68.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit68.StyleController = Me.DataLayoutControl4
        Me.TextEdit68.TabIndex = 10
        '
        'TextEdit69
        '
        Me.TextEdit69.EditValue = resources.GetObject("TextEdit69.EditValue")
        Me.TextEdit69.Location = New System.Drawing.Point(142, 184)
        Me.TextEdit69.Name = "TextEdit69"
        Me.TextEdit69.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit69.Properties.Appearance.Options.UseFont = True
        Me.TextEdit69.Size = New System.Drawing.Size(253, 22)
        Me.TextEdit69.StyleController = Me.DataLayoutControl4
        Me.TextEdit69.TabIndex = 11
        '
        'LayoutControlGroup20
        '
        Me.LayoutControlGroup20.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup20.GroupBordersVisible = False
        Me.LayoutControlGroup20.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup21})
        Me.LayoutControlGroup20.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup20.Name = "Root"
        Me.LayoutControlGroup20.Size = New System.Drawing.Size(419, 454)
        Me.LayoutControlGroup20.TextVisible = False
        '
        'LayoutControlGroup21
        '
        Me.LayoutControlGroup21.AllowDrawBackground = False
        Me.LayoutControlGroup21.GroupBordersVisible = False
        Me.LayoutControlGroup21.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup4, Me.LayoutControlItem96})
        Me.LayoutControlGroup21.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup21.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup21.Size = New System.Drawing.Size(399, 434)
        '
        'TabbedControlGroup4
        '
        Me.TabbedControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup4.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup4.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup4.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup4.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup4.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup4.Location = New System.Drawing.Point(0, 31)
        Me.TabbedControlGroup4.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup4.SelectedTabPage = Me.LayoutControlGroup22
        Me.TabbedControlGroup4.SelectedTabPageIndex = 1
        Me.TabbedControlGroup4.Size = New System.Drawing.Size(399, 403)
        Me.TabbedControlGroup4.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup24, Me.LayoutControlGroup22, Me.LayoutControlGroup25})
        '
        'LayoutControlGroup22
        '
        Me.LayoutControlGroup22.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem50, Me.LayoutControlItem67, Me.LayoutControlItem68, Me.LayoutControlItem69, Me.LayoutControlGroup23, Me.LayoutControlItem81, Me.LayoutControlItem82, Me.LayoutControlItem83})
        Me.LayoutControlGroup22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup22.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup22.Size = New System.Drawing.Size(375, 354)
        Me.LayoutControlGroup22.Text = "Extra"
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem50.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem50.Control = Me.TextEdit54
        Me.LayoutControlItem50.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem50.Name = "ItemForNotes"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem50.Text = "Notes"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem67
        '
        Me.LayoutControlItem67.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem67.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem67.Control = Me.TextEdit55
        Me.LayoutControlItem67.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem67.Name = "ItemForExtraLine"
        Me.LayoutControlItem67.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem67.Text = "Extra Line"
        Me.LayoutControlItem67.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem68
        '
        Me.LayoutControlItem68.Control = Me.SeparatorControl4
        Me.LayoutControlItem68.CustomizationFormText = "Identification"
        Me.LayoutControlItem68.Location = New System.Drawing.Point(169, 130)
        Me.LayoutControlItem68.Name = "LayoutControlItem7"
        Me.LayoutControlItem68.Size = New System.Drawing.Size(206, 24)
        Me.LayoutControlItem68.Text = "Invoice"
        Me.LayoutControlItem68.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem68.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem68.TextToControlDistance = 0
        Me.LayoutControlItem68.TextVisible = False
        '
        'LayoutControlItem69
        '
        Me.LayoutControlItem69.Control = Me.CheckEdit7
        Me.LayoutControlItem69.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem69.Name = "LayoutControlItem11"
        Me.LayoutControlItem69.Size = New System.Drawing.Size(169, 24)
        Me.LayoutControlItem69.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem69.TextVisible = False
        '
        'LayoutControlGroup23
        '
        Me.LayoutControlGroup23.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem70, Me.LayoutControlItem71, Me.LayoutControlItem72, Me.LayoutControlItem73, Me.LayoutControlItem74, Me.LayoutControlItem75, Me.LayoutControlItem76, Me.LayoutControlItem77, Me.LayoutControlItem78, Me.LayoutControlItem79})
        Me.LayoutControlGroup23.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlGroup23.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup23.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup23.Size = New System.Drawing.Size(375, 200)
        Me.LayoutControlGroup23.TextVisible = False
        Me.LayoutControlGroup23.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem70
        '
        Me.LayoutControlItem70.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem70.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem70.Control = Me.SpinEdit4
        Me.LayoutControlItem70.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem70.Name = "ItemForInvoice Length"
        Me.LayoutControlItem70.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem70.Text = "Length"
        Me.LayoutControlItem70.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem71
        '
        Me.LayoutControlItem71.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem71.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem71.Control = Me.TextEdit53
        Me.LayoutControlItem71.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem71.Name = "ItemForPrefix"
        Me.LayoutControlItem71.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem71.Text = "Sale"
        Me.LayoutControlItem71.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem72
        '
        Me.LayoutControlItem72.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem72.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem72.Control = Me.TextEdit61
        Me.LayoutControlItem72.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem72.Name = "ItemForExpense Prefix"
        Me.LayoutControlItem72.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem72.Text = "Expense"
        Me.LayoutControlItem72.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem73
        '
        Me.LayoutControlItem73.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem73.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem73.Control = Me.TextEdit60
        Me.LayoutControlItem73.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem73.Name = "ItemForReceipt Prefix"
        Me.LayoutControlItem73.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem73.Text = "Receipt"
        Me.LayoutControlItem73.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem74
        '
        Me.LayoutControlItem74.Control = Me.TextEdit62
        Me.LayoutControlItem74.Location = New System.Drawing.Point(189, 0)
        Me.LayoutControlItem74.Name = "ItemForNew Sale Last"
        Me.LayoutControlItem74.Size = New System.Drawing.Size(180, 24)
        Me.LayoutControlItem74.Text = " Sale Sequence"
        Me.LayoutControlItem74.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem75
        '
        Me.LayoutControlItem75.Control = Me.TextEdit63
        Me.LayoutControlItem75.Location = New System.Drawing.Point(189, 24)
        Me.LayoutControlItem75.Name = "ItemForNew Receipt Last"
        Me.LayoutControlItem75.Size = New System.Drawing.Size(180, 24)
        Me.LayoutControlItem75.Text = "Receipt Sequence"
        Me.LayoutControlItem75.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem76
        '
        Me.LayoutControlItem76.Control = Me.TextEdit66
        Me.LayoutControlItem76.CustomizationFormText = "Expense"
        Me.LayoutControlItem76.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem76.Name = "ItemforexpensePrefix1"
        Me.LayoutControlItem76.Size = New System.Drawing.Size(189, 26)
        Me.LayoutControlItem76.Text = "Delivery Challan"
        Me.LayoutControlItem76.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem77
        '
        Me.LayoutControlItem77.Control = Me.TextEdit65
        Me.LayoutControlItem77.CustomizationFormText = "Expense"
        Me.LayoutControlItem77.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem77.Name = "ItemforexpensePrefix"
        Me.LayoutControlItem77.Size = New System.Drawing.Size(189, 64)
        Me.LayoutControlItem77.Text = "Quotation"
        Me.LayoutControlItem77.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem78
        '
        Me.LayoutControlItem78.Control = Me.TextEdit64
        Me.LayoutControlItem78.Location = New System.Drawing.Point(189, 48)
        Me.LayoutControlItem78.Name = "ItemForNew Expense Last"
        Me.LayoutControlItem78.Size = New System.Drawing.Size(180, 24)
        Me.LayoutControlItem78.Text = "Expense Sequence"
        Me.LayoutControlItem78.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem79
        '
        Me.LayoutControlItem79.Control = Me.TextEdit67
        Me.LayoutControlItem79.CustomizationFormText = "Receipt Sequence"
        Me.LayoutControlItem79.Location = New System.Drawing.Point(189, 72)
        Me.LayoutControlItem79.Name = "ItemfornewReceiptLast"
        Me.LayoutControlItem79.Size = New System.Drawing.Size(180, 122)
        Me.LayoutControlItem79.Text = "Quotation Sequence"
        Me.LayoutControlItem79.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem81
        '
        Me.LayoutControlItem81.Control = Me.TextEdit68
        Me.LayoutControlItem81.CustomizationFormText = "Notes"
        Me.LayoutControlItem81.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem81.Name = "ItemForNotes1"
        Me.LayoutControlItem81.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem81.Text = "Alert Moblie No"
        Me.LayoutControlItem81.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem82
        '
        Me.LayoutControlItem82.Control = Me.TextEdit69
        Me.LayoutControlItem82.CustomizationFormText = "Notes"
        Me.LayoutControlItem82.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem82.Name = "ItemForNotes2"
        Me.LayoutControlItem82.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem82.Text = "Alter Email "
        Me.LayoutControlItem82.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem83
        '
        Me.LayoutControlItem83.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem83.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem83.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem83.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem83.Control = Me.MemoExEdit4
        Me.LayoutControlItem83.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem83.Name = "ItemForTearm&Condition"
        Me.LayoutControlItem83.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem83.Text = "Tearm && Condition"
        Me.LayoutControlItem83.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlGroup24
        '
        Me.LayoutControlGroup24.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem84, Me.LayoutControlItem85, Me.LayoutControlItem86, Me.LayoutControlItem87, Me.LayoutControlItem88, Me.LayoutControlItem89, Me.LayoutControlItem90})
        Me.LayoutControlGroup24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup24.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup24.Size = New System.Drawing.Size(375, 354)
        Me.LayoutControlGroup24.Text = "Details"
        '
        'LayoutControlItem84
        '
        Me.LayoutControlItem84.AllowHtmlStringInCaption = True
        Me.LayoutControlItem84.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem84.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem84.Control = Me.TextEdit49
        Me.LayoutControlItem84.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem84.Name = "ItemForCompanyName"
        Me.LayoutControlItem84.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem84.Text = "Company  Name<color=red>*</color>"
        Me.LayoutControlItem84.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem85
        '
        Me.LayoutControlItem85.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem85.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem85.Control = Me.TextEdit52
        Me.LayoutControlItem85.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem85.Name = "ItemForPhone"
        Me.LayoutControlItem85.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem85.Text = "Phone"
        Me.LayoutControlItem85.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem86
        '
        Me.LayoutControlItem86.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem86.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem86.Control = Me.TextEdit50
        Me.LayoutControlItem86.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem86.Name = "ItemForCompany GST-Tin"
        Me.LayoutControlItem86.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem86.Text = "GST-Tin No"
        Me.LayoutControlItem86.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem87
        '
        Me.LayoutControlItem87.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem87.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem87.Control = Me.ComboBoxEdit3
        Me.LayoutControlItem87.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem87.Name = "ItemForCompanyState"
        Me.LayoutControlItem87.Size = New System.Drawing.Size(271, 26)
        Me.LayoutControlItem87.Text = "State"
        Me.LayoutControlItem87.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem88
        '
        Me.LayoutControlItem88.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem88.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem88.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem88.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem88.Control = Me.MemoEdit3
        Me.LayoutControlItem88.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem88.MinSize = New System.Drawing.Size(105, 20)
        Me.LayoutControlItem88.Name = "ItemForCompanyAddress"
        Me.LayoutControlItem88.Size = New System.Drawing.Size(375, 224)
        Me.LayoutControlItem88.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem88.Text = "Address"
        Me.LayoutControlItem88.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem89
        '
        Me.LayoutControlItem89.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem89.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem89.Control = Me.PictureEdit3
        Me.LayoutControlItem89.Location = New System.Drawing.Point(271, 0)
        Me.LayoutControlItem89.Name = "ItemForLogo"
        Me.LayoutControlItem89.Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        Me.LayoutControlItem89.Size = New System.Drawing.Size(104, 104)
        Me.LayoutControlItem89.StartNewLine = True
        Me.LayoutControlItem89.Text = "Logo"
        Me.LayoutControlItem89.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem89.TextVisible = False
        '
        'LayoutControlItem90
        '
        Me.LayoutControlItem90.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem90.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem90.Control = Me.TextEdit51
        Me.LayoutControlItem90.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem90.Name = "ItemForPan No"
        Me.LayoutControlItem90.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem90.Text = "Pan No"
        Me.LayoutControlItem90.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlGroup25
        '
        Me.LayoutControlGroup25.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem91, Me.LayoutControlItem92, Me.LayoutControlItem93, Me.LayoutControlItem94, Me.EmptySpaceItem7, Me.LayoutControlItem95, Me.EmptySpaceItem8})
        Me.LayoutControlGroup25.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup25.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup25.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup25.Size = New System.Drawing.Size(375, 354)
        Me.LayoutControlGroup25.Text = "Email"
        '
        'LayoutControlItem91
        '
        Me.LayoutControlItem91.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem91.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem91.Control = Me.TextEdit56
        Me.LayoutControlItem91.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem91.Name = "ItemForFrom"
        Me.LayoutControlItem91.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem91.Text = "From"
        Me.LayoutControlItem91.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem92
        '
        Me.LayoutControlItem92.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem92.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem92.Control = Me.TextEdit57
        Me.LayoutControlItem92.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem92.Name = "ItemForEmailPassword"
        Me.LayoutControlItem92.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem92.Text = "Password"
        Me.LayoutControlItem92.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem93
        '
        Me.LayoutControlItem93.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem93.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem93.Control = Me.TextEdit58
        Me.LayoutControlItem93.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem93.Name = "ItemForEmailDisplayName"
        Me.LayoutControlItem93.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem93.Text = "Display Name"
        Me.LayoutControlItem93.TextSize = New System.Drawing.Size(115, 16)
        '
        'LayoutControlItem94
        '
        Me.LayoutControlItem94.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem94.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem94.Control = Me.TextEdit59
        Me.LayoutControlItem94.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem94.Name = "ItemForEmailHost"
        Me.LayoutControlItem94.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem94.Text = "Host"
        Me.LayoutControlItem94.TextSize = New System.Drawing.Size(115, 16)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem7.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(34, 250)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem95
        '
        Me.LayoutControlItem95.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem95.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem95.Control = Me.CheckEdit8
        Me.LayoutControlItem95.Location = New System.Drawing.Point(34, 104)
        Me.LayoutControlItem95.Name = "ItemForSend Invoice Copy To Me"
        Me.LayoutControlItem95.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem95.Size = New System.Drawing.Size(157, 250)
        Me.LayoutControlItem95.Text = "Send Invoice Copy To Me"
        Me.LayoutControlItem95.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem95.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem8.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(191, 104)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(184, 250)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem96
        '
        Me.LayoutControlItem96.Control = Me.LabelControl4
        Me.LayoutControlItem96.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem96.Name = "LayoutControlItem9"
        Me.LayoutControlItem96.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem96.Size = New System.Drawing.Size(399, 31)
        '
    End Sub
End Class
