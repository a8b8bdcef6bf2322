Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain1))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.DropDownButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton1.LookAndFeel.UseWindowsXPTheme = True
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(84, 27)
        Me.DropDownButton1.TabIndex = 5
        Me.DropDownButton1.Text = "Options"
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Controls.Add(Me.SeparatorControl10)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl4)
        Me.PopupControlContainer1.Controls.Add(Me.RadioGroup1)
        Me.PopupControlContainer1.Location = New System.Drawing.Point(18, 150)
        Me.PopupControlContainer1.Manager = Me.BarManager1
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Size = New System.Drawing.Size(220, 204)
        Me.PopupControlContainer1.TabIndex = 40
        Me.PopupControlContainer1.Visible = False
        '
        'SeparatorControl10
        '
        Me.SeparatorControl10.Location = New System.Drawing.Point(85, 10)
        Me.SeparatorControl10.Name = "SeparatorControl10"
        Me.SeparatorControl10.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl10.Size = New System.Drawing.Size(125, 10)
        Me.SeparatorControl10.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "What i print?"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = 0
        Me.RadioGroup1.Location = New System.Drawing.Point(15, 28)
        Me.RadioGroup1.MenuManager = Me.BarManager1
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Without GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "With GST ( 3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Without GST (Temp 1) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Without GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "WithOut GST(Temp2) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "WithoutSaving GST(2 Inch)")})
        Me.RadioGroup1.Size = New System.Drawing.Size(191, 173)
        Me.RadioGroup1.TabIndex = 0
        '
        'lblCounter
        '
        Me.lblCounter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCounter.Appearance.Options.UseFont = True
        Me.lblCounter.Appearance.Options.UseForeColor = True
        Me.lblCounter.Location = New System.Drawing.Point(213, 13)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(0, 19)
        Me.lblCounter.TabIndex = 10
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.CheckEdit1)
        Me.PanelControl3.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl3.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl3.Controls.Add(Me.DropDownButton3)
        Me.PanelControl3.Controls.Add(Me.SimpleButton11)
        Me.PanelControl3.Controls.Add(Me.DropDownButton2)
        Me.PanelControl3.Controls.Add(Me.lblCounter)
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(995, 42)
        Me.PanelControl3.TabIndex = 4
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(324, 14)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "Category"
        Me.CheckEdit1.Size = New System.Drawing.Size(83, 20)
        Me.CheckEdit1.TabIndex = 19
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(208, 10)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 36, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Master Category", "Master Category", 119, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Company Code", "Company Code", 112, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far)})
        Me.LookUpEdit2.Properties.DataSource = Me.Master_CategoryBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Master Category"
        Me.LookUpEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LookUpEdit2.Properties.NullText = "Select Category"
        Me.LookUpEdit2.Properties.ShowPopupShadow = False
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(110, 24)
        Me.LookUpEdit2.TabIndex = 18
        '
        'Master_CategoryBindingSource
        '
        Me.Master_CategoryBindingSource.DataMember = "Master Category"
        Me.Master_CategoryBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton20)
        Me.FlowLayoutPanel1.Controls.Add(Me.DropDownButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton10)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton7)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(697, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(296, 39)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.SimpleButton20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton20.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.Appearance.Options.UseBorderColor = True
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Appearance.Options.UseForeColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton20.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(57, 27)
        Me.SimpleButton20.TabIndex = 16
        Me.SimpleButton20.Text = "Visible"
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DropDownButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DropDownButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.DropDownButton3.Appearance.Options.UseBackColor = True
        Me.DropDownButton3.Appearance.Options.UseBorderColor = True
        Me.DropDownButton3.Appearance.Options.UseFont = True
        Me.DropDownButton3.Appearance.Options.UseForeColor = True
        Me.DropDownButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton3.DropDownControl = Me.PopupMenu2
        Me.DropDownButton3.Location = New System.Drawing.Point(138, 8)
        Me.DropDownButton3.MenuManager = Me.BarManager1
        Me.DropDownButton3.Name = "DropDownButton3"
        Me.DropDownButton3.Size = New System.Drawing.Size(67, 27)
        Me.DropDownButton3.TabIndex = 15
        Me.DropDownButton3.Text = "Alert"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DropDownButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseBorderColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.Appearance.Options.UseForeColor = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton2.DropDownControl = Me.PopupMenu1
        Me.DropDownButton2.Location = New System.Drawing.Point(68, 8)
        Me.DropDownButton2.MenuManager = Me.BarManager1
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(67, 27)
        Me.DropDownButton2.TabIndex = 14
        Me.DropDownButton2.Text = "Button"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PopupControlContainer1)
        Me.PanelControl1.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.PictureEdit4)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl9)
        Me.PanelControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl8)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(995, 601)
        Me.PanelControl1.TabIndex = 35
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.SaleInvoiceItemListBindingSource
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl2.Location = New System.Drawing.Point(5, 53)
        Me.GridControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl2.MainView = Me.GridView5
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3, Me.RepositoryItemTextEdit2, Me.RepositoryItemButtonEdit4, Me.RepositoryItemButtonEdit5, Me.RepositoryItemButtonEdit6, Me.btnPlus, Me.btnMinus})
        Me.GridControl2.Size = New System.Drawing.Size(984, 333)
        Me.GridControl2.TabIndex = 50
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colItem, Me.colDescription, Me.colType, Me.GridColumn1, Me.colQuantity, Me.GridColumn2, Me.GridColumn3, Me.colTotalDiscount, Me.colTaxableValues, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.colInvoiceCode, Me.colCompanyCode, Me.colLastQuantity, Me.perdiscount, Me.GridColumn15, Me.GridColumn14, Me.GridColumn7, Me.GridColumn8, Me.stablerate, Me.colweightfrommachine, Me.colGSTDiscount, Me.colWithoutGSTRate_New, Me.colposweight, Me.colmesure, Me.colB2cTaxable, Me.colsaving, Me.GridColumn9, Me.colwithoutGSTTotal, Me.colWithoutGSTDiscount, Me.colWithoutGSTRate})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.GridControl = Me.GridControl2
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView5.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.MultiSelect = True
        Me.GridView5.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.RowHeight = 40
        Me.GridView5.ViewCaptionHeight = 30
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQuantity.AppearanceCell.Options.UseFont = True
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colQuantity.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colQuantity.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colQuantity.AppearanceHeader.Options.UseFont = True
        Me.colQuantity.AppearanceHeader.Options.UseForeColor = True
        Me.colQuantity.Caption = "Qty"
        Me.colQuantity.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.OptionsColumn.AllowEdit = False
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 1
        Me.colQuantity.Width = 72
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn2.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.Caption = "Rate"
        Me.GridColumn2.FieldName = "1/Rate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 20
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "1/Discount"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.colTotalDiscount.AppearanceCell.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.colTotalDiscount.AppearanceCell.Options.UseFont = True
        Me.colTotalDiscount.AppearanceCell.Options.UseForeColor = True
        Me.colTotalDiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalDiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalDiscount.AppearanceHeader.Options.UseFont = True
        Me.colTotalDiscount.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalDiscount.Caption = "Saving"
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 3
        Me.colTotalDiscount.Width = 52
        '
        'colTaxableValues
        '
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        '
        'colCGST
        '
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        '
        'colCGSTAmt_
        '
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        '
        'colSGST
        '
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        '
        'colSGSTAmt_
        '
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        '
        'colIGST
        '
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        '
        'colIGSTAmt_
        '
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        '
        'colCESS
        '
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        '
        'colCESSAmt_
        '
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotalAmt_.AppearanceCell.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceCell.Options.UseFont = True
        Me.colTotalAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colTotalAmt_.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalAmt_.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colTotalAmt_.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceHeader.Options.UseFont = True
        Me.colTotalAmt_.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalAmt_.Caption = "Total"
        Me.colTotalAmt_.DisplayFormat.FormatString = "₹ {0}"
        Me.colTotalAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.Visible = True
        Me.colTotalAmt_.VisibleIndex = 8
        Me.colTotalAmt_.Width = 63
        '
        'colInvoiceCode
        '
        Me.colInvoiceCode.FieldName = "Invoice Code"
        Me.colInvoiceCode.Name = "colInvoiceCode"
        '
        'colCompanyCode
        '
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        '
        'colLastQuantity
        '
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        '
        'perdiscount
        '
        Me.perdiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.perdiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.perdiscount.AppearanceHeader.Options.UseFont = True
        Me.perdiscount.AppearanceHeader.Options.UseForeColor = True
        Me.perdiscount.ColumnEdit = Me.RepositoryItemButtonEdit6
        Me.perdiscount.Image = CType(resources.GetObject("perdiscount.Image"), System.Drawing.Image)
        Me.perdiscount.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.perdiscount.MaxWidth = 49
        Me.perdiscount.Name = "perdiscount"
        Me.perdiscount.OptionsColumn.FixedWidth = True
        Me.perdiscount.ToolTip = "Discount"
        Me.perdiscount.Visible = True
        Me.perdiscount.VisibleIndex = 12
        Me.perdiscount.Width = 49
        '
        'RepositoryItemButtonEdit6
        '
        Me.RepositoryItemButtonEdit6.AutoHeight = False
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject1.Options.UseFont = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject2.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject2.Options.UseFont = True
        SerializableAppearanceObject2.Options.UseForeColor = True
        SerializableAppearanceObject3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject3.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject3.Options.UseFont = True
        SerializableAppearanceObject3.Options.UseForeColor = True
        SerializableAppearanceObject4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject4.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject4.Options.UseFont = True
        SerializableAppearanceObject4.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopCenter, CType(resources.GetObject("RepositoryItemButtonEdit6.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit6.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit6.Name = "RepositoryItemButtonEdit6"
        Me.RepositoryItemButtonEdit6.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.ColumnEdit = Me.btnPlus
        Me.GridColumn15.Image = My.Resources.Resources.aaa
        Me.GridColumn15.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn15.MaxWidth = 47
        Me.GridColumn15.MinWidth = 47
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.FixedWidth = True
        Me.GridColumn15.ToolTip = "Qty Increase"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 10
        Me.GridColumn15.Width = 47
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPlus.Appearance.Options.UseBackColor = True
        Me.btnPlus.AutoHeight = False
        Me.btnPlus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.aaa, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.btnPlus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.ColumnEdit = Me.btnMinus
        Me.GridColumn14.Image = My.Resources.Resources.dsgerh1
        Me.GridColumn14.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn14.MaxWidth = 47
        Me.GridColumn14.MinWidth = 47
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.ToolTip = "Qty Decrease"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 11
        Me.GridColumn14.Width = 47
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMinus.Appearance.Image = My.Resources.Resources.Plus_15px
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseImage = True
        Me.btnMinus.AutoHeight = False
        Me.btnMinus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.dsgerh1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.btnMinus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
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
        Me.GridColumn7.VisibleIndex = 14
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
        Me.RepositoryItemButtonEdit4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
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
        Me.GridColumn8.VisibleIndex = 13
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
        Me.RepositoryItemButtonEdit5.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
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
        Me.stablerate.VisibleIndex = 5
        Me.stablerate.Width = 20
        '
        'colweightfrommachine
        '
        Me.colweightfrommachine.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colweightfrommachine.AppearanceHeader.Options.UseFont = True
        Me.colweightfrommachine.FieldName = "weightfrommachine"
        Me.colweightfrommachine.Name = "colweightfrommachine"
        Me.colweightfrommachine.Visible = True
        Me.colweightfrommachine.VisibleIndex = 15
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
        Me.colGSTDiscount.VisibleIndex = 18
        Me.colGSTDiscount.Width = 38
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
        Me.colWithoutGSTRate_New.VisibleIndex = 2
        Me.colWithoutGSTRate_New.Width = 49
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
        Me.colposweight.VisibleIndex = 4
        Me.colposweight.Width = 22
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
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 117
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
        Me.colwithoutGSTTotal.VisibleIndex = 9
        Me.colwithoutGSTTotal.Width = 45
        '
        'colWithoutGSTDiscount
        '
        Me.colWithoutGSTDiscount.FieldName = "WithoutGSTDiscount"
        Me.colWithoutGSTDiscount.Name = "colWithoutGSTDiscount"
        Me.colWithoutGSTDiscount.Visible = True
        Me.colWithoutGSTDiscount.VisibleIndex = 16
        Me.colWithoutGSTDiscount.Width = 46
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
        Me.colWithoutGSTRate.VisibleIndex = 17
        Me.colWithoutGSTRate.Width = 38
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(17, 452)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "Customer Name"
        '
        'PictureEdit4
        '
        Me.PictureEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit4.EditValue = CType(resources.GetObject("PictureEdit4.EditValue"), Object)
        Me.PictureEdit4.Location = New System.Drawing.Point(591, 14)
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
        Me.SeparatorControl9.Location = New System.Drawing.Point(592, 45)
        Me.SeparatorControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl9.Name = "SeparatorControl9"
    End Sub
End Class
