Partial Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaptain_Main))
        Me.SimpleButton3.AllowFocus = False
        Me.SimpleButton3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseBorderColor = True
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton3.ImageToTextIndent = 5
        Me.SimpleButton3.Location = New System.Drawing.Point(632, 130)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(82, 36)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Order"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(7, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "Customer Name"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Location = New System.Drawing.Point(470, 6)
        Me.PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(244, 118)
        Me.PanelControl2.TabIndex = 33
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl5.Appearance.BorderColor = System.Drawing.Color.Coral
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.Appearance.Options.UseBorderColor = True
        Me.PanelControl5.Controls.Add(Me.SimpleButton6)
        Me.PanelControl5.Controls.Add(Me.LabelControl1)
        Me.PanelControl5.Controls.Add(Me.LabelControl2)
        Me.PanelControl5.Location = New System.Drawing.Point(4, 5)
        Me.PanelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(233, 27)
        Me.PanelControl5.TabIndex = 18
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton6.Image = CType(resources.GetObject("SimpleButton6.Image"), System.Drawing.Image)
        Me.SimpleButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton6.Location = New System.Drawing.Point(202, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton6.TabIndex = 19
        Me.SimpleButton6.Text = "SimpleButton6"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(89, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(112, 21)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "0"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(40, 1)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(23, 21)
        Me.LabelControl2.TabIndex = 17
        Me.LabelControl2.Text = "Tax"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(40, 35)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 21)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Total"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(93, 35)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(112, 21)
        Me.LabelControl8.TabIndex = 10
        Me.LabelControl8.Text = "0"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SaleInvoiceBindingSource, "OverAllDiscount", True))
        Me.LabelControl12.Location = New System.Drawing.Point(93, 57)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(112, 21)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "0"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl1.Location = New System.Drawing.Point(105, 80)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(124, 10)
        Me.SeparatorControl1.TabIndex = 11
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(13, 56)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(61, 21)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Discount"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(8, 89)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 21)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Grand Total"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(93, 86)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(114, 30)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "0"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SaleInvoiceBindingSource, "Business Name", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(7, 31)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 109, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Mobile", "Mobile", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.BusinessBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Business Name"
        Me.LookUpEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LookUpEdit1.Properties.NullText = "Select Customer..."
        Me.LookUpEdit1.Properties.ShowPopupShadow = False
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(369, 24)
        Me.LookUpEdit1.TabIndex = 58
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton1.Location = New System.Drawing.Point(382, 30)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(67, 25)
        Me.SimpleButton1.TabIndex = 28
        Me.SimpleButton1.Text = "New"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LabelControl13)
        Me.Panel2.Controls.Add(Me.SimpleButton15)
        Me.Panel2.Controls.Add(Me.RadioGroup2)
        Me.Panel2.Location = New System.Drawing.Point(500, 253)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 160)
        Me.Panel2.TabIndex = 73
        Me.Panel2.Visible = False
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
        Me.SimpleButton15.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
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
        Me.SimpleButton15.Location = New System.Drawing.Point(108, 125)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(62, 28)
        Me.SimpleButton15.TabIndex = 72
        Me.SimpleButton15.Text = "Ok"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroup2.EditValue = "Cash"
        Me.RadioGroup2.Location = New System.Drawing.Point(29, 35)
        Me.RadioGroup2.MenuManager = Me.BarManager3
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup2.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.RadioGroup2.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.Appearance.Options.UseForeColor = True
        Me.RadioGroup2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RadioGroup2.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Near
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Cash", "Cash"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cheque", "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Wallet", "Wallet"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Credit Card", "Credit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Debit Card", "Debit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ON A/C", "ON A/C")})
        Me.RadioGroup2.Size = New System.Drawing.Size(216, 85)
        Me.RadioGroup2.TabIndex = 71
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel1.Controls.Add(Me.SimpleButton13)
        Me.Panel1.Controls.Add(Me.RadiIsPaid)
        Me.Panel1.Location = New System.Drawing.Point(500, 150)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(229, 107)
        Me.Panel1.TabIndex = 72
        Me.Panel1.Visible = False
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton13.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton13.Appearance.Options.UseBackColor = True
        Me.SimpleButton13.Appearance.Options.UseBorderColor = True
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton13.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton13.Image = My.Resources.Resources.edit__1_
        Me.SimpleButton13.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton13.ImageToTextIndent = 5
        Me.SimpleButton13.Location = New System.Drawing.Point(83, 61)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(62, 28)
        Me.SimpleButton13.TabIndex = 66
        Me.SimpleButton13.Text = "Ok"
        '
        'RadiIsPaid
        '
        Me.RadiIsPaid.EditValue = CType(2, Short)
        Me.RadiIsPaid.Location = New System.Drawing.Point(24, 18)
        Me.RadiIsPaid.MenuManager = Me.BarManager3
        Me.RadiIsPaid.Name = "RadiIsPaid"
        Me.RadiIsPaid.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RadiIsPaid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadiIsPaid.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.RadiIsPaid.Properties.Appearance.Options.UseBackColor = True
        Me.RadiIsPaid.Properties.Appearance.Options.UseFont = True
        Me.RadiIsPaid.Properties.Appearance.Options.UseForeColor = True
        Me.RadiIsPaid.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RadiIsPaid.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Paid"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "UnPaid")})
        Me.RadiIsPaid.Size = New System.Drawing.Size(180, 31)
        Me.RadiIsPaid.TabIndex = 0
        '
        'Captain_MasterBindingSource
        '
        Me.Captain_MasterBindingSource.DataMember = "Captain_Master"
        Me.Captain_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Waiter_MasterBindingSource
        '
        Me.Waiter_MasterBindingSource.DataMember = "Waiter_Master"
        Me.Waiter_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Order_TypeBindingSource
        '
        Me.Order_TypeBindingSource.DataMember = "Order_Type"
        Me.Order_TypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Table_MasterBindingSource
        '
        Me.Table_MasterBindingSource.DataMember = "Table_Master"
        Me.Table_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'SalesMan_MasterBindingSource
        '
        Me.SalesMan_MasterBindingSource.DataMember = "SalesMan_Master"
        Me.SalesMan_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Master_CategoryTableAdapter
        '
        Me.Master_CategoryTableAdapter.ClearBeforeFill = True
        '
        'SalesMan_MasterTableAdapter
        '
        Me.SalesMan_MasterTableAdapter.ClearBeforeFill = True
        '
        'Table_MasterTableAdapter
        '
        Me.Table_MasterTableAdapter.ClearBeforeFill = True
        '
        'Order_TypeTableAdapter
        '
        Me.Order_TypeTableAdapter.ClearBeforeFill = True
        '
        'Captain_MasterTableAdapter
        '
        Me.Captain_MasterTableAdapter.ClearBeforeFill = True
        '
        'Waiter_MasterTableAdapter
        '
        Me.Waiter_MasterTableAdapter.ClearBeforeFill = True
        '
        'DatasetExtra
        '
        Me.DatasetExtra.DataSetName = "DatasetExtra"
        Me.DatasetExtra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DatasetExtraBindingSource
        '
        Me.DatasetExtraBindingSource.DataSource = Me.DatasetExtra
        Me.DatasetExtraBindingSource.Position = 0
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'FrmCaptain_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmCaptain_Main"
        Me.Size = New System.Drawing.Size(1475, 643)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkKotPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSalesMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepbtnRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.CmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQuickCust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.RadiIsPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Captain_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Waiter_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetExtraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
