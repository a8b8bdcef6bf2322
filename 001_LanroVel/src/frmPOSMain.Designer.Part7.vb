Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.ToolTip = "Qty Decrease"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 14
        Me.GridColumn14.Width = 47
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMinus.Appearance.Image = My.Resources.Resources.Plus_15px
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseImage = True
        Me.btnMinus.AutoHeight = False
        Me.btnMinus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.dsgerh1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.btnMinus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ColRemarkbtn
        '
        Me.ColRemarkbtn.Caption = "GridColumn20"
        Me.ColRemarkbtn.ColumnEdit = Me.RepbtnRemark
        Me.ColRemarkbtn.Image = My.Resources.Resources.original
        Me.ColRemarkbtn.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.ColRemarkbtn.MaxWidth = 47
        Me.ColRemarkbtn.MinWidth = 47
        Me.ColRemarkbtn.Name = "ColRemarkbtn"
        Me.ColRemarkbtn.OptionsColumn.FixedWidth = True
        Me.ColRemarkbtn.ToolTip = "Remark Item"
        Me.ColRemarkbtn.Visible = True
        Me.ColRemarkbtn.VisibleIndex = 22
        Me.ColRemarkbtn.Width = 47
        '
        'RepbtnRemark
        '
        Me.RepbtnRemark.Appearance.BackColor = System.Drawing.Color.White
        Me.RepbtnRemark.Appearance.Options.UseBackColor = True
        Me.RepbtnRemark.AutoHeight = False
        Me.RepbtnRemark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.original, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.RepbtnRemark.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepbtnRemark.Name = "RepbtnRemark"
        Me.RepbtnRemark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemButtonEdit4
        Me.GridColumn7.Image = My.Resources.Resources.RecycleBin
        Me.GridColumn7.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn7.MaxWidth = 47
        Me.GridColumn7.MinWidth = 47
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.FixedWidth = True
        Me.GridColumn7.ToolTip = "Delete Item"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 17
        Me.GridColumn7.Width = 47
        '
        'RepositoryItemButtonEdit4
        '
        Me.RepositoryItemButtonEdit4.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit4.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit4.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit4.AutoHeight = False
        Me.RepositoryItemButtonEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit4.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit4.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit4.Name = "RepositoryItemButtonEdit4"
        Me.RepositoryItemButtonEdit4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemButtonEdit5
        Me.GridColumn8.Image = CType(resources.GetObject("GridColumn8.Image"), System.Drawing.Image)
        Me.GridColumn8.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn8.MaxWidth = 46
        Me.GridColumn8.MinWidth = 46
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.FixedWidth = True
        Me.GridColumn8.ToolTip = "Item information"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 16
        Me.GridColumn8.Width = 46
        '
        'RepositoryItemButtonEdit5
        '
        Me.RepositoryItemButtonEdit5.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit5.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit5.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit5.AutoHeight = False
        Me.RepositoryItemButtonEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit5.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit5.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit5.Name = "RepositoryItemButtonEdit5"
        Me.RepositoryItemButtonEdit5.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'stablerate
        '
        Me.stablerate.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.stablerate.AppearanceCell.Options.UseFont = True
        Me.stablerate.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.stablerate.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.stablerate.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.stablerate.AppearanceHeader.Options.UseFont = True
        Me.stablerate.AppearanceHeader.Options.UseForeColor = True
        Me.stablerate.Caption = "stablerate"
        Me.stablerate.FieldName = "stablerate"
        Me.stablerate.Name = "stablerate"
        Me.stablerate.OptionsColumn.AllowEdit = False
        Me.stablerate.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.stablerate.Visible = True
        Me.stablerate.VisibleIndex = 6
        Me.stablerate.Width = 20
        '
        'colweightfrommachine
        '
        Me.colweightfrommachine.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colweightfrommachine.AppearanceHeader.Options.UseFont = True
        Me.colweightfrommachine.FieldName = "weightfrommachine"
        Me.colweightfrommachine.Name = "colweightfrommachine"
        Me.colweightfrommachine.Visible = True
        Me.colweightfrommachine.VisibleIndex = 18
        Me.colweightfrommachine.Width = 20
        '
        'colGSTDiscount
        '
        Me.colGSTDiscount.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.colGSTDiscount.AppearanceCell.Options.UseFont = True
        Me.colGSTDiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colGSTDiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colGSTDiscount.AppearanceHeader.Options.UseFont = True
        Me.colGSTDiscount.AppearanceHeader.Options.UseForeColor = True
        Me.colGSTDiscount.FieldName = "GSTDiscount"
        Me.colGSTDiscount.Name = "colGSTDiscount"
        Me.colGSTDiscount.Visible = True
        Me.colGSTDiscount.VisibleIndex = 21
        Me.colGSTDiscount.Width = 20
        '
        'colWithoutGSTRate_New
        '
        Me.colWithoutGSTRate_New.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.colWithoutGSTRate_New.AppearanceCell.Options.UseFont = True
        Me.colWithoutGSTRate_New.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colWithoutGSTRate_New.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colWithoutGSTRate_New.AppearanceHeader.Options.UseFont = True
        Me.colWithoutGSTRate_New.AppearanceHeader.Options.UseForeColor = True
        Me.colWithoutGSTRate_New.FieldName = "WithoutGSTRate_New"
        Me.colWithoutGSTRate_New.Name = "colWithoutGSTRate_New"
        Me.colWithoutGSTRate_New.Visible = True
        Me.colWithoutGSTRate_New.VisibleIndex = 3
        Me.colWithoutGSTRate_New.Width = 28
        '
        'colposweight
        '
        Me.colposweight.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.colposweight.AppearanceCell.Options.UseFont = True
        Me.colposweight.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colposweight.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colposweight.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colposweight.AppearanceHeader.Options.UseFont = True
        Me.colposweight.AppearanceHeader.Options.UseForeColor = True
        Me.colposweight.FieldName = "posweight"
        Me.colposweight.Name = "colposweight"
        Me.colposweight.OptionsColumn.AllowEdit = False
        Me.colposweight.Visible = True
        Me.colposweight.VisibleIndex = 5
        Me.colposweight.Width = 20
        '
        'colmesure
        '
        Me.colmesure.FieldName = "mesure"
        Me.colmesure.Name = "colmesure"
        '
        'colB2cTaxable
        '
        Me.colB2cTaxable.FieldName = "B2cTaxable"
        Me.colB2cTaxable.Name = "colB2cTaxable"
        '
        'colsaving
        '
        Me.colsaving.FieldName = "saving"
        Me.colsaving.Name = "colsaving"
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GridColumn9.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.GridColumn9.AppearanceCell.Options.UseFont = True
        Me.GridColumn9.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn9.Caption = "Tax"
        Me.GridColumn9.DisplayFormat.FormatString = "{0:n2} %"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn9.FieldName = "GridColumn9"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.UnboundExpression = "[CESS] + [CGST] + [IGST] + [SGST]"
        Me.GridColumn9.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 7
        Me.GridColumn9.Width = 68
        '
        'colwithoutGSTTotal
        '
        Me.colwithoutGSTTotal.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colwithoutGSTTotal.AppearanceCell.Options.UseFont = True
        Me.colwithoutGSTTotal.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colwithoutGSTTotal.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colwithoutGSTTotal.AppearanceHeader.Options.UseFont = True
        Me.colwithoutGSTTotal.AppearanceHeader.Options.UseForeColor = True
        Me.colwithoutGSTTotal.FieldName = "withoutGSTTotal"
        Me.colwithoutGSTTotal.Name = "colwithoutGSTTotal"
        Me.colwithoutGSTTotal.Visible = True
        Me.colwithoutGSTTotal.VisibleIndex = 10
        Me.colwithoutGSTTotal.Width = 25
        '
        'colWithoutGSTDiscount
        '
        Me.colWithoutGSTDiscount.FieldName = "WithoutGSTDiscount"
        Me.colWithoutGSTDiscount.Name = "colWithoutGSTDiscount"
        Me.colWithoutGSTDiscount.Visible = True
        Me.colWithoutGSTDiscount.VisibleIndex = 19
        Me.colWithoutGSTDiscount.Width = 20
        '
        'colWithoutGSTRate
        '
        Me.colWithoutGSTRate.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colWithoutGSTRate.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colWithoutGSTRate.AppearanceHeader.Options.UseFont = True
        Me.colWithoutGSTRate.AppearanceHeader.Options.UseForeColor = True
        Me.colWithoutGSTRate.FieldName = "WithoutGSTRate"
        Me.colWithoutGSTRate.Name = "colWithoutGSTRate"
        Me.colWithoutGSTRate.Visible = True
        Me.colWithoutGSTRate.VisibleIndex = 20
        Me.colWithoutGSTRate.Width = 20
        '
        'ColSalesman_ID
        '
        Me.ColSalesman_ID.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ColSalesman_ID.AppearanceHeader.Options.UseFont = True
        Me.ColSalesman_ID.Caption = "Salesman_ID"
        Me.ColSalesman_ID.FieldName = "Salesman_ID"
        Me.ColSalesman_ID.Name = "ColSalesman_ID"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 483)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "Customer Name"
        '
        'PictureEdit4
        '
        Me.PictureEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit4.EditValue = resources.GetObject("PictureEdit4.EditValue")
        Me.PictureEdit4.Location = New System.Drawing.Point(451, 14)
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.PictureEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit4.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit4.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit4.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit4.Size = New System.Drawing.Size(32, 33)
        Me.PictureEdit4.TabIndex = 38
        '
        'SeparatorControl9
        '
        Me.SeparatorControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl9.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl9.Location = New System.Drawing.Point(452, 45)
        Me.SeparatorControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl9.Name = "SeparatorControl9"
        Me.SeparatorControl9.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl9.Size = New System.Drawing.Size(392, 5)
        Me.SeparatorControl9.TabIndex = 37
        '
        'GridLookUpEdit1
        '
        Me.GridLookUpEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit1.Location = New System.Drawing.Point(486, 16)
        Me.GridLookUpEdit1.Name = "GridLookUpEdit1"
        Me.GridLookUpEdit1.Properties.AllowFocused = False
        Me.GridLookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GridLookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GridLookUpEdit1.Properties.DataSource = Me.ItemBindingSource
        Me.GridLookUpEdit1.Properties.DisplayMember = "Item Name"
        Me.GridLookUpEdit1.Properties.ImmediatePopup = True
        Me.GridLookUpEdit1.Properties.KeyMember = "SKU/Barcode"
        Me.GridLookUpEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit1.Properties.NullText = "Seach Name..."
        Me.GridLookUpEdit1.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.GridLookUpEdit1.Properties.ValueMember = "id"
        Me.GridLookUpEdit1.Properties.View = Me.GridLookUpEdit1View
        Me.GridLookUpEdit1.Size = New System.Drawing.Size(359, 26)
        Me.GridLookUpEdit1.TabIndex = 36
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemName1})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowColumnHeaders = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colItemName1
        '
        Me.colItemName1.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItemName1.AppearanceCell.Options.UseFont = True
        Me.colItemName1.FieldName = "Item Name"
        Me.colItemName1.Name = "colItemName1"
        Me.colItemName1.Visible = True
        Me.colItemName1.VisibleIndex = 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.EditValue = My.Resources.Resources.refresh_barcode
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 33)
        Me.PictureEdit1.TabIndex = 35
        '
        'SeparatorControl8
        '
        Me.SeparatorControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl8.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl8.Location = New System.Drawing.Point(14, 45)
        Me.SeparatorControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl8.Name = "SeparatorControl8"
        Me.SeparatorControl8.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl8.Size = New System.Drawing.Size(975, 5)
        Me.SeparatorControl8.TabIndex = 34
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl2.Location = New System.Drawing.Point(18, 501)
        Me.SeparatorControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(817, 12)
        Me.SeparatorControl2.TabIndex = 29
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SaleInvoiceBindingSource, "Business Name", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(124, 477)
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
        Me.LookUpEdit1.Size = New System.Drawing.Size(396, 24)
        Me.LookUpEdit1.TabIndex = 58
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton1.Location = New System.Drawing.Point(525, 473)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(61, 28)
        Me.SimpleButton1.TabIndex = 28
        Me.SimpleButton1.Text = "New"
        '
        'TextEdit2
        '
        Me.TextEdit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.Location = New System.Drawing.Point(47, 16)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit2.Properties.NullText = "Search via BarCode..."
        Me.TextEdit2.Size = New System.Drawing.Size(395, 26)
        Me.TextEdit2.TabIndex = 24
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(69, 359)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(9, 21)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "0"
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
        Me.PanelControl2.Location = New System.Drawing.Point(604, 383)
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
        Me.SimpleButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(93, 86)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(114, 30)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "0"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(14, 357)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 21)
        Me.LabelControl5.TabIndex = 30
        Me.LabelControl5.Text = "Saving"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.ChkISPaid)
        Me.PanelControl4.Controls.Add(Me.ChkDuplicatePrint)
        Me.PanelControl4.Controls.Add(Me.ChkNoPrint)
        Me.PanelControl4.Controls.Add(Me.ChkPayOption)
        Me.PanelControl4.Controls.Add(Me.ChkDirectPrint)
        Me.PanelControl4.Controls.Add(Me.RadioGroup2)
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Controls.Add(Me.SimpleButton5)
        Me.PanelControl4.Controls.Add(Me.SimpleButton2)
        Me.PanelControl4.Controls.Add(Me.SimpleButton4)
        Me.PanelControl4.Controls.Add(Me.SimpleButton3)
        Me.PanelControl4.Location = New System.Drawing.Point(7, 516)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(841, 84)
        Me.PanelControl4.TabIndex = 25
        '
        'ChkISPaid
        '
        Me.ChkISPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkISPaid.Location = New System.Drawing.Point(670, 5)
        Me.ChkISPaid.MenuManager = Me.BarManager3
        Me.ChkISPaid.Name = "ChkISPaid"
        Me.ChkISPaid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkISPaid.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkISPaid.Properties.Appearance.Options.UseFont = True
        Me.ChkISPaid.Properties.Appearance.Options.UseForeColor = True
        Me.ChkISPaid.Properties.Caption = "Is Paid ?"
        Me.ChkISPaid.Size = New System.Drawing.Size(84, 20)
        Me.ChkISPaid.TabIndex = 69
        '
        'ChkDuplicatePrint
        '
        Me.ChkDuplicatePrint.Location = New System.Drawing.Point(236, 3)
        Me.ChkDuplicatePrint.Name = "ChkDuplicatePrint"
        Me.ChkDuplicatePrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkDuplicatePrint.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkDuplicatePrint.Properties.Appearance.Options.UseFont = True
        Me.ChkDuplicatePrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDuplicatePrint.Properties.Caption = "Duplicate Print ?"
        Me.ChkDuplicatePrint.Size = New System.Drawing.Size(134, 20)
        Me.ChkDuplicatePrint.TabIndex = 25
        '
        'ChkNoPrint
        '
        Me.ChkNoPrint.Location = New System.Drawing.Point(236, 63)
        Me.ChkNoPrint.Name = "ChkNoPrint"
        Me.ChkNoPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkNoPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkNoPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkNoPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkNoPrint.Properties.Caption = "No Print "
        Me.ChkNoPrint.Size = New System.Drawing.Size(72, 20)
        Me.ChkNoPrint.TabIndex = 24
        '
        'ChkPayOption
        '
        Me.ChkPayOption.Location = New System.Drawing.Point(236, 43)
        Me.ChkPayOption.Name = "ChkPayOption"
        Me.ChkPayOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkPayOption.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkPayOption.Properties.Appearance.Options.UseFont = True
        Me.ChkPayOption.Properties.Appearance.Options.UseForeColor = True
        Me.ChkPayOption.Properties.Caption = "Payment Option"
        Me.ChkPayOption.Size = New System.Drawing.Size(127, 20)
        Me.ChkPayOption.TabIndex = 23
    End Sub

End Class
