Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain1))
        SeparatorControl9.Padding = New System.Windows.Forms.Padding(0)
        SeparatorControl9.Size = New System.Drawing.Size(392, 5)
        SeparatorControl9.TabIndex = 37
        GridLookUpEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridLookUpEdit1.Location = New System.Drawing.Point(626, 16)
        GridLookUpEdit1.Name = "GridLookUpEdit1"
        GridLookUpEdit1.Properties.AllowFocused = False
        GridLookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        GridLookUpEdit1.Properties.Appearance.Options.UseFont = True
        GridLookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        GridLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        GridLookUpEdit1.Properties.DataSource = Me.ItemBindingSource
        GridLookUpEdit1.Properties.DisplayMember = "Item Name"
        GridLookUpEdit1.Properties.ImmediatePopup = True
        GridLookUpEdit1.Properties.KeyMember = "SKU/Barcode"
        GridLookUpEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        GridLookUpEdit1.Properties.NullText = "Seach Name..."
        GridLookUpEdit1.Properties.ShowPopupShadow = False
        GridLookUpEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        GridLookUpEdit1.Properties.ValueMember = "id"
        GridLookUpEdit1.Properties.View = Me.GridLookUpEdit1View
        GridLookUpEdit1.Size = New System.Drawing.Size(359, 26)
        GridLookUpEdit1.TabIndex = 36
        GridLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemName1})
        GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        GridLookUpEdit1View.OptionsView.ShowColumnHeaders = False
        GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        GridLookUpEdit1View.OptionsView.ShowIndicator = False
        colItemName1.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colItemName1.AppearanceCell.Options.UseFont = True
        colItemName1.FieldName = "Item Name"
        colItemName1.Name = "colItemName1"
        colItemName1.Visible = True
        colItemName1.VisibleIndex = 0
        PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        PictureEdit1.EditValue = Global.LanroVel.My.Resources.Resources.refresh_barcode
        PictureEdit1.Location = New System.Drawing.Point(11, 13)
        PictureEdit1.Name = "PictureEdit1"
        PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        PictureEdit1.Size = New System.Drawing.Size(32, 33)
        PictureEdit1.TabIndex = 35
        SeparatorControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SeparatorControl8.LineColor = System.Drawing.Color.OrangeRed
        SeparatorControl8.Location = New System.Drawing.Point(14, 45)
        SeparatorControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        SeparatorControl8.Name = "SeparatorControl8"
        SeparatorControl8.Padding = New System.Windows.Forms.Padding(0)
        SeparatorControl8.Size = New System.Drawing.Size(1115, 5)
        SeparatorControl8.TabIndex = 34
        SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SeparatorControl2.LineColor = System.Drawing.Color.OrangeRed
        SeparatorControl2.Location = New System.Drawing.Point(18, 507)
        SeparatorControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        SeparatorControl2.Name = "SeparatorControl2"
        SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        SeparatorControl2.Size = New System.Drawing.Size(957, 12)
        SeparatorControl2.TabIndex = 29
        LookUpEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SaleInvoiceBindingSource, "Business Name", True))
        LookUpEdit1.Location = New System.Drawing.Point(17, 478)
        LookUpEdit1.Name = "LookUpEdit1"
        LookUpEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LookUpEdit1.Properties.Appearance.Options.UseBackColor = True
        LookUpEdit1.Properties.Appearance.Options.UseFont = True
        LookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 109, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Mobile", "Mobile", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        LookUpEdit1.Properties.DataSource = Me.BusinessBindingSource
        LookUpEdit1.Properties.DisplayMember = "Business Name"
        LookUpEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        LookUpEdit1.Properties.NullText = "Select Customer..."
        LookUpEdit1.Properties.ShowPopupShadow = False
        LookUpEdit1.Properties.ValueMember = "id"
        LookUpEdit1.Size = New System.Drawing.Size(646, 24)
        LookUpEdit1.TabIndex = 27
        SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        SimpleButton1.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        SimpleButton1.Appearance.Options.UseBackColor = True
        SimpleButton1.Appearance.Options.UseFont = True
        SimpleButton1.Appearance.Options.UseForeColor = True
        SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SimpleButton1.Location = New System.Drawing.Point(671, 476)
        SimpleButton1.Name = "SimpleButton1"
        SimpleButton1.Size = New System.Drawing.Size(64, 28)
        SimpleButton1.TabIndex = 28
        SimpleButton1.Text = "New"
        TextEdit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextEdit2.EditValue = ""
        TextEdit2.Location = New System.Drawing.Point(47, 16)
        TextEdit2.Name = "TextEdit2"
        TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        TextEdit2.Properties.Appearance.Options.UseBackColor = True
        TextEdit2.Properties.Appearance.Options.UseFont = True
        TextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit2.Properties.NullText = "Search via BarCode..."
        TextEdit2.Size = New System.Drawing.Size(535, 26)
        TextEdit2.TabIndex = 24
        LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl6.Appearance.Options.UseFont = True
        LabelControl6.Location = New System.Drawing.Point(69, 397)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New System.Drawing.Size(9, 21)
        LabelControl6.TabIndex = 31
        LabelControl6.Text = "0"
        PanelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelControl2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        PanelControl2.Appearance.Options.UseBackColor = True
        PanelControl2.Appearance.Options.UseBorderColor = True
        PanelControl2.Controls.Add(Me.PanelControl5)
        PanelControl2.Controls.Add(Me.LabelControl7)
        PanelControl2.Controls.Add(Me.LabelControl8)
        PanelControl2.Controls.Add(Me.LabelControl12)
        PanelControl2.Controls.Add(Me.SeparatorControl1)
        PanelControl2.Controls.Add(Me.LabelControl11)
        PanelControl2.Controls.Add(Me.LabelControl9)
        PanelControl2.Controls.Add(Me.LabelControl10)
        PanelControl2.Location = New System.Drawing.Point(744, 389)
        PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New System.Drawing.Size(244, 118)
        PanelControl2.TabIndex = 33
        PanelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelControl5.Appearance.BorderColor = System.Drawing.Color.Coral
        PanelControl5.Appearance.Options.UseBackColor = True
        PanelControl5.Appearance.Options.UseBorderColor = True
        PanelControl5.Controls.Add(Me.SimpleButton6)
        PanelControl5.Controls.Add(Me.LabelControl1)
        PanelControl5.Controls.Add(Me.LabelControl2)
        PanelControl5.Location = New System.Drawing.Point(4, 5)
        PanelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        PanelControl5.Name = "PanelControl5"
        PanelControl5.Size = New System.Drawing.Size(233, 27)
        PanelControl5.TabIndex = 18
        SimpleButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton6.Appearance.Options.UseBackColor = True
        SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        SimpleButton6.Image = CType(resources.GetObject("SimpleButton6.Image"), System.Drawing.Image)
        SimpleButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        SimpleButton6.Location = New System.Drawing.Point(202, 2)
        SimpleButton6.Name = "SimpleButton6"
        SimpleButton6.Size = New System.Drawing.Size(24, 23)
        SimpleButton6.TabIndex = 19
        SimpleButton6.Text = "SimpleButton6"
        LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseTextOptions = True
        LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl1.Location = New System.Drawing.Point(89, 3)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New System.Drawing.Size(112, 21)
        LabelControl1.TabIndex = 18
        LabelControl1.Text = "0"
        LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl2.Appearance.Options.UseFont = True
        LabelControl2.Location = New System.Drawing.Point(40, 1)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New System.Drawing.Size(23, 21)
        LabelControl2.TabIndex = 17
        LabelControl2.Text = "Tax"
        LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl7.Appearance.Options.UseFont = True
        LabelControl7.Location = New System.Drawing.Point(40, 35)
        LabelControl7.Name = "LabelControl7"
        LabelControl7.Size = New System.Drawing.Size(34, 21)
        LabelControl7.TabIndex = 9
        LabelControl7.Text = "Total"
        LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl8.Appearance.Options.UseFont = True
        LabelControl8.Appearance.Options.UseTextOptions = True
        LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl8.Location = New System.Drawing.Point(93, 35)
        LabelControl8.Name = "LabelControl8"
        LabelControl8.Size = New System.Drawing.Size(112, 21)
        LabelControl8.TabIndex = 10
        LabelControl8.Text = "0"
        LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl12.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        LabelControl12.Appearance.Options.UseFont = True
        LabelControl12.Appearance.Options.UseForeColor = True
        LabelControl12.Appearance.Options.UseTextOptions = True
        LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SaleInvoiceBindingSource, "OverAllDiscount", True))
        LabelControl12.Location = New System.Drawing.Point(93, 57)
        LabelControl12.Name = "LabelControl12"
        LabelControl12.Size = New System.Drawing.Size(112, 21)
        LabelControl12.TabIndex = 15
        LabelControl12.Text = "0"
        SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SeparatorControl1.LineColor = System.Drawing.Color.OrangeRed
        SeparatorControl1.Location = New System.Drawing.Point(105, 80)
        SeparatorControl1.Name = "SeparatorControl1"
        SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        SeparatorControl1.Size = New System.Drawing.Size(124, 10)
        SeparatorControl1.TabIndex = 11
        LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl11.Appearance.Options.UseFont = True
        LabelControl11.Location = New System.Drawing.Point(13, 56)
        LabelControl11.Name = "LabelControl11"
        LabelControl11.Size = New System.Drawing.Size(61, 21)
        LabelControl11.TabIndex = 14
        LabelControl11.Text = "Discount"
        LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl9.Appearance.Options.UseFont = True
        LabelControl9.Location = New System.Drawing.Point(8, 89)
        LabelControl9.Name = "LabelControl9"
        LabelControl9.Size = New System.Drawing.Size(81, 21)
        LabelControl9.TabIndex = 12
        LabelControl9.Text = "Grand Total"
        LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl10.Appearance.ForeColor = System.Drawing.Color.Green
        LabelControl10.Appearance.Options.UseFont = True
        LabelControl10.Appearance.Options.UseForeColor = True
        LabelControl10.Appearance.Options.UseTextOptions = True
        LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl10.Location = New System.Drawing.Point(93, 86)
        LabelControl10.Name = "LabelControl10"
        LabelControl10.Size = New System.Drawing.Size(114, 30)
        LabelControl10.TabIndex = 13
        LabelControl10.Text = "0"
        LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl5.Appearance.Options.UseFont = True
        LabelControl5.Location = New System.Drawing.Point(14, 397)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New System.Drawing.Size(52, 21)
        LabelControl5.TabIndex = 30
        LabelControl5.Text = "Saving"
        PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelControl4.Appearance.BackColor = System.Drawing.Color.OrangeRed
        PanelControl4.Appearance.Options.UseBackColor = True
        PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl4.Controls.Add(Me.CmdPayment)
        PanelControl4.Controls.Add(Me.LabelControl20)
        PanelControl4.Controls.Add(Me.ChkNoPrint)
        PanelControl4.Controls.Add(Me.SimpleButton5)
        PanelControl4.Controls.Add(Me.SimpleButton2)
        PanelControl4.Controls.Add(Me.SimpleButton4)
        PanelControl4.Controls.Add(Me.SimpleButton3)
        PanelControl4.Controls.Add(Me.ChkPayOption)
        PanelControl4.Controls.Add(Me.ChkDirectPrint)
        PanelControl4.Location = New System.Drawing.Point(7, 521)
        PanelControl4.Name = "PanelControl4"
        PanelControl4.Size = New System.Drawing.Size(981, 77)
        PanelControl4.TabIndex = 25
        CmdPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CmdPayment.EditValue = "Cash"
        CmdPayment.Location = New System.Drawing.Point(574, 5)
        CmdPayment.Name = "CmdPayment"
        CmdPayment.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        CmdPayment.Properties.Appearance.Options.UseFont = True
        CmdPayment.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        CmdPayment.Properties.AppearanceDisabled.Options.UseFont = True
        CmdPayment.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        CmdPayment.Properties.AppearanceDropDown.Options.UseFont = True
        CmdPayment.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        CmdPayment.Properties.AppearanceFocused.Options.UseFont = True
        CmdPayment.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        CmdPayment.Properties.AppearanceReadOnly.Options.UseFont = True
        CmdPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CmdPayment.Properties.Items.AddRange(New Object() {"Cash", "Cheque", "Wallet", "Credit Card", "Debit Card", "ON A/C"})
        CmdPayment.Size = New System.Drawing.Size(89, 24)
        CmdPayment.TabIndex = 16
        LabelControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelControl20.Appearance.BackColor = System.Drawing.Color.OrangeRed
        LabelControl20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelControl20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelControl20.Appearance.Options.UseBackColor = True
        LabelControl20.Appearance.Options.UseBorderColor = True
        LabelControl20.Appearance.Options.UseFont = True
        LabelControl20.Appearance.Options.UseForeColor = True
        LabelControl20.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        LabelControl20.AppearanceHovered.Options.UseBackColor = True
        LabelControl20.Location = New System.Drawing.Point(4, 52)
        LabelControl20.Name = "LabelControl20"
        LabelControl20.Size = New System.Drawing.Size(261, 20)
        LabelControl20.TabIndex = 11
        LabelControl20.Text = "Develop By : Brasatix Software System"
        ChkNoPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChkNoPrint.Location = New System.Drawing.Point(669, 51)
        ChkNoPrint.MenuManager = Me.BarManager1
        ChkNoPrint.Name = "ChkNoPrint"
        ChkNoPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChkNoPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        ChkNoPrint.Properties.Appearance.Options.UseFont = True
        ChkNoPrint.Properties.Appearance.Options.UseForeColor = True
        ChkNoPrint.Properties.Caption = "No Print "
        ChkNoPrint.Size = New System.Drawing.Size(88, 23)
        ChkNoPrint.TabIndex = 10
        SimpleButton5.AllowFocus = False
        SimpleButton5.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton5.Appearance.Options.UseFont = True
        SimpleButton5.Appearance.Options.UseForeColor = True
        SimpleButton5.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        SimpleButton5.AppearanceHovered.Options.UseBackColor = True
        SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        SimpleButton5.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        SimpleButton5.ImageToTextIndent = 5
        SimpleButton5.Location = New System.Drawing.Point(186, 15)
        SimpleButton5.Name = "SimpleButton5"
        SimpleButton5.Size = New System.Drawing.Size(101, 33)
        SimpleButton5.TabIndex = 4
        SimpleButton5.Text = "DISCOUNT"
        SimpleButton2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        SimpleButton2.Anchor = System.Windows.Forms.AnchorStyles.Right
        SimpleButton2.Appearance.BackColor = System.Drawing.Color.Tomato
        SimpleButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        SimpleButton2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton2.Appearance.Options.UseBackColor = True
        SimpleButton2.Appearance.Options.UseBorderColor = True
        SimpleButton2.Appearance.Options.UseFont = True
        SimpleButton2.Appearance.Options.UseForeColor = True
        SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        SimpleButton2.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        SimpleButton2.ImageToTextIndent = 5
        SimpleButton2.Location = New System.Drawing.Point(829, 13)
        SimpleButton2.Name = "SimpleButton2"
        SimpleButton2.Size = New System.Drawing.Size(137, 51)
        SimpleButton2.TabIndex = 3
        SimpleButton2.Text = "TAKE ORDER"
        SimpleButton4.AllowFocus = False
        SimpleButton4.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        SimpleButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SimpleButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton4.Appearance.Options.UseFont = True
        SimpleButton4.Appearance.Options.UseForeColor = True
        SimpleButton4.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        SimpleButton4.AppearanceHovered.Options.UseBackColor = True
        SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SimpleButton4.Image = Global.LanroVel.My.Resources.Resources.Clear_Shopping_Cart_29px
        SimpleButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        SimpleButton4.ImageToTextIndent = 5
        SimpleButton4.Location = New System.Drawing.Point(92, 16)
        SimpleButton4.Name = "SimpleButton4"
        SimpleButton4.Size = New System.Drawing.Size(90, 33)
        SimpleButton4.TabIndex = 2
        SimpleButton4.Text = "CLEAR"
        SimpleButton3.AllowFocus = False
        SimpleButton3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SimpleButton3.Appearance.Options.UseFont = True
        SimpleButton3.Appearance.Options.UseForeColor = True
        SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        SimpleButton3.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        SimpleButton3.ImageToTextIndent = 5
        SimpleButton3.Location = New System.Drawing.Point(8, 16)
        SimpleButton3.Name = "SimpleButton3"
        SimpleButton3.Size = New System.Drawing.Size(76, 33)
        SimpleButton3.TabIndex = 1
        SimpleButton3.Text = "PARK"
        ChkPayOption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChkPayOption.Location = New System.Drawing.Point(669, 27)
        ChkPayOption.MenuManager = Me.BarManager1
        ChkPayOption.Name = "ChkPayOption"
        ChkPayOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChkPayOption.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        ChkPayOption.Properties.Appearance.Options.UseFont = True
        ChkPayOption.Properties.Appearance.Options.UseForeColor = True
        ChkPayOption.Properties.Caption = "Payment Option"
        ChkPayOption.Size = New System.Drawing.Size(156, 23)
        ChkPayOption.TabIndex = 9
        ChkDirectPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChkDirectPrint.Location = New System.Drawing.Point(669, 3)
        ChkDirectPrint.MenuManager = Me.BarManager1
        ChkDirectPrint.Name = "ChkDirectPrint"
        ChkDirectPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChkDirectPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        ChkDirectPrint.Properties.Appearance.Options.UseFont = True
        ChkDirectPrint.Properties.Appearance.Options.UseForeColor = True
        ChkDirectPrint.Properties.Caption = "Direct Print ?"
        ChkDirectPrint.Size = New System.Drawing.Size(142, 23)
        ChkDirectPrint.TabIndex = 8
        Panel1.BackColor = System.Drawing.Color.OrangeRed
        Panel1.Controls.Add(Me.Panel2)
        Panel1.Controls.Add(Me.SimpleButton12)
        Panel1.Controls.Add(Me.GridControl3)
        Panel1.Location = New System.Drawing.Point(170, 173)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(839, 306)
        Panel1.TabIndex = 41
        Panel1.Visible = False
        Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Panel2.Controls.Add(Me.btnClose)
        Panel2.Controls.Add(Me.btnDelete)
        Panel2.Controls.Add(Me.btnUnparkandDel)
        Panel2.Controls.Add(Me.btnUnpark)
        Panel2.Controls.Add(Me.LabelControl13)
        Panel2.Location = New System.Drawing.Point(192, 115)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(351, 93)
        Panel2.TabIndex = 11
        Panel2.Visible = False
        btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        btnClose.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        btnClose.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        btnClose.Appearance.Options.UseBackColor = True
        btnClose.Appearance.Options.UseFont = True
        btnClose.Appearance.Options.UseForeColor = True
        btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        btnClose.Location = New System.Drawing.Point(277, 48)
        btnClose.Name = "btnClose"
        btnClose.Size = New System.Drawing.Size(66, 29)
        btnClose.TabIndex = 14
        btnClose.Text = "Close"
        btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        btnDelete.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        btnDelete.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        btnDelete.Appearance.Options.UseBackColor = True
        btnDelete.Appearance.Options.UseFont = True
        btnDelete.Appearance.Options.UseForeColor = True
        btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        btnDelete.Location = New System.Drawing.Point(205, 48)
        btnDelete.Name = "btnDelete"
        btnDelete.Size = New System.Drawing.Size(66, 29)
        btnDelete.TabIndex = 13
        btnDelete.Text = "Delete"
        btnUnparkandDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnUnparkandDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        btnUnparkandDel.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        btnUnparkandDel.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        btnUnparkandDel.Appearance.Options.UseBackColor = True
        btnUnparkandDel.Appearance.Options.UseFont = True
        btnUnparkandDel.Appearance.Options.UseForeColor = True
        btnUnparkandDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        btnUnparkandDel.Location = New System.Drawing.Point(82, 48)
        btnUnparkandDel.Name = "btnUnparkandDel"
        btnUnparkandDel.Size = New System.Drawing.Size(117, 29)
        btnUnparkandDel.TabIndex = 12
        btnUnparkandDel.Text = "UnPark And Del"
        btnUnpark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnUnpark.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        btnUnpark.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        btnUnpark.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        btnUnpark.Appearance.Options.UseBackColor = True
        btnUnpark.Appearance.Options.UseFont = True
        btnUnpark.Appearance.Options.UseForeColor = True
        btnUnpark.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        btnUnpark.Location = New System.Drawing.Point(10, 48)
        btnUnpark.Name = "btnUnpark"
        btnUnpark.Size = New System.Drawing.Size(66, 29)
        btnUnpark.TabIndex = 11
        btnUnpark.Text = "Unpark"
        LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        LabelControl13.Appearance.Options.UseFont = True
        LabelControl13.Appearance.Options.UseForeColor = True
        LabelControl13.Location = New System.Drawing.Point(15, 15)
        LabelControl13.Name = "LabelControl13"
        LabelControl13.Size = New System.Drawing.Size(257, 18)
        LabelControl13.TabIndex = 0
        LabelControl13.Text = "Are You Sure UnParking This Record ??"
        SimpleButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
