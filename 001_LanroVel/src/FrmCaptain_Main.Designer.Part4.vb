Partial Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaptain_Main))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.ColKot_No.Name = "ColKot_No"
        Me.ColKot_No.OptionsColumn.AllowEdit = False
        Me.ColKot_No.Visible = True
        Me.ColKot_No.VisibleIndex = 1
        Me.ColKot_No.Width = 45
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
        Me.colQuantity.VisibleIndex = 2
        Me.colQuantity.Width = 41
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
        Me.colTotalDiscount.Width = 30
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
        Me.colTotalAmt_.VisibleIndex = 3
        Me.colTotalAmt_.Width = 36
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
        'ColRemark
        '
        Me.ColRemark.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.ColRemark.AppearanceCell.Options.UseFont = True
        Me.ColRemark.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.ColRemark.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.ColRemark.AppearanceHeader.Options.UseFont = True
        Me.ColRemark.AppearanceHeader.Options.UseForeColor = True
        Me.ColRemark.Caption = "Remark"
        Me.ColRemark.FieldName = "Remark"
        Me.ColRemark.Name = "ColRemark"
        Me.ColRemark.Visible = True
        Me.ColRemark.VisibleIndex = 4
        Me.ColRemark.Width = 30
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn17.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseBorderColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn17.Caption = "SalesMan"
        Me.GridColumn17.ColumnEdit = Me.btnSalesMan
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.FixedWidth = True
        Me.GridColumn17.Width = 47
        '
        'btnSalesMan
        '
        Me.btnSalesMan.AutoHeight = False
        Me.btnSalesMan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources._15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.btnSalesMan.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalesMan.Name = "btnSalesMan"
        Me.btnSalesMan.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.perdiscount.VisibleIndex = 7
        Me.perdiscount.Width = 49
        '
        'RepositoryItemButtonEdit6
        '
        Me.RepositoryItemButtonEdit6.AutoHeight = False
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
        SerializableAppearanceObject5.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject5.Options.UseFont = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopCenter, CType(resources.GetObject("RepositoryItemButtonEdit6.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit6.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit6.Name = "RepositoryItemButtonEdit6"
        Me.RepositoryItemButtonEdit6.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 47
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPlus.Appearance.Options.UseBackColor = True
        Me.btnPlus.AutoHeight = False
        Me.btnPlus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.aaa, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.btnPlus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.GridColumn14.VisibleIndex = 6
        Me.GridColumn14.Width = 47
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMinus.Appearance.Image = My.Resources.Resources.Plus_15px
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseImage = True
        Me.btnMinus.AutoHeight = False
        Me.btnMinus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.dsgerh1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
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
        Me.ColRemarkbtn.VisibleIndex = 10
        Me.ColRemarkbtn.Width = 47
        '
        'RepbtnRemark
        '
        Me.RepbtnRemark.Appearance.BackColor = System.Drawing.Color.White
        Me.RepbtnRemark.Appearance.Options.UseBackColor = True
        Me.RepbtnRemark.AutoHeight = False
        Me.RepbtnRemark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.original, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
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
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 47
        '
        'RepositoryItemButtonEdit4
        '
        Me.RepositoryItemButtonEdit4.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit4.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit4.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit4.AutoHeight = False
        Me.RepositoryItemButtonEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit4.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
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
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 46
        '
        'RepositoryItemButtonEdit5
        '
        Me.RepositoryItemButtonEdit5.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit5.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit5.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit5.AutoHeight = False
        Me.RepositoryItemButtonEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit5.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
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
        Me.stablerate.Width = 20
        '
        'colweightfrommachine
        '
        Me.colweightfrommachine.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colweightfrommachine.AppearanceHeader.Options.UseFont = True
        Me.colweightfrommachine.FieldName = "weightfrommachine"
        Me.colweightfrommachine.Name = "colweightfrommachine"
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
        Me.colwithoutGSTTotal.Width = 25
        '
        'colWithoutGSTDiscount
        '
        Me.colWithoutGSTDiscount.FieldName = "WithoutGSTDiscount"
        Me.colWithoutGSTDiscount.Name = "colWithoutGSTDiscount"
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
        'ColParkId
        '
        Me.ColParkId.Caption = "ParkId"
        Me.ColParkId.FieldName = "ParkId"
        Me.ColParkId.Name = "ColParkId"
        Me.ColParkId.OptionsColumn.AllowEdit = False
        Me.ColParkId.OptionsColumn.AllowFocus = False
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl2.Location = New System.Drawing.Point(8, 409)
        Me.SeparatorControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(706, 12)
        Me.SeparatorControl2.TabIndex = 29
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelControl14)
        Me.PanelControl4.Controls.Add(Me.SimpleButton12)
        Me.PanelControl4.Controls.Add(Me.SimpleButton8)
        Me.PanelControl4.Controls.Add(Me.CmbType)
        Me.PanelControl4.Controls.Add(Me.SimpleButton5)
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Controls.Add(Me.lbltype)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Controls.Add(Me.lblTableName)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.lblCaptain)
        Me.PanelControl4.Controls.Add(Me.ChkQuickCust)
        Me.PanelControl4.Controls.Add(Me.SimpleButton4)
        Me.PanelControl4.Controls.Add(Me.SimpleButton3)
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Controls.Add(Me.PanelControl2)
        Me.PanelControl4.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl4.Controls.Add(Me.SimpleButton1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 426)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(721, 175)
        Me.PanelControl4.TabIndex = 25
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(218, 65)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(68, 17)
        Me.LabelControl14.TabIndex = 69
        Me.LabelControl14.Text = "Table Type"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseBorderColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton12.Image = My.Resources.Resources.printer
        Me.SimpleButton12.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton12.ImageToTextIndent = 5
        Me.SimpleButton12.Location = New System.Drawing.Point(408, 130)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(136, 36)
        Me.SimpleButton12.TabIndex = 68
        Me.SimpleButton12.Text = "Preview Report"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton8.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton8.Appearance.Options.UseBackColor = True
        Me.SimpleButton8.Appearance.Options.UseBorderColor = True
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton8.Image = My.Resources.Resources.printer
        Me.SimpleButton8.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton8.ImageToTextIndent = 5
        Me.SimpleButton8.Location = New System.Drawing.Point(550, 130)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(76, 36)
        Me.SimpleButton8.TabIndex = 67
        Me.SimpleButton8.Text = "Print"
        '
        'CmbType
        '
        Me.CmbType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbType.Location = New System.Drawing.Point(291, 63)
        Me.CmbType.Name = "CmbType"
        Me.CmbType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbType.Properties.Appearance.Options.UseFont = True
        Me.CmbType.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbType.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbType.Properties.Items.AddRange(New Object() {"Blank Table", "Running Table", "Printed Table", "Paid Table"})
        Me.CmbType.Size = New System.Drawing.Size(85, 22)
        Me.CmbType.TabIndex = 66
        '
        'SimpleButton5
        '
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseBackColor = True
        Me.SimpleButton5.Appearance.Options.UseBorderColor = True
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton5.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton5.Image = My.Resources.Resources.edit__1_
        Me.SimpleButton5.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton5.ImageToTextIndent = 5
        Me.SimpleButton5.Location = New System.Drawing.Point(382, 61)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(67, 25)
        Me.SimpleButton5.TabIndex = 65
        Me.SimpleButton5.Text = "Edit"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(9, 109)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(40, 19)
        Me.LabelControl6.TabIndex = 64
        Me.LabelControl6.Text = "Type"
        '
        'lbltype
        '
        Me.lbltype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.Appearance.Options.UseForeColor = True
        Me.lbltype.Location = New System.Drawing.Point(115, 109)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(7, 19)
        Me.lbltype.TabIndex = 63
        Me.lbltype.Text = "-"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(9, 87)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(98, 19)
        Me.LabelControl5.TabIndex = 62
        Me.LabelControl5.Text = "Table Name"
        '
        'lblTableName
        '
        Me.lblTableName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTableName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTableName.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblTableName.Appearance.Options.UseFont = True
        Me.lblTableName.Appearance.Options.UseForeColor = True
        Me.lblTableName.Location = New System.Drawing.Point(115, 87)
        Me.lblTableName.Name = "lblTableName"
        Me.lblTableName.Size = New System.Drawing.Size(7, 19)
        Me.lblTableName.TabIndex = 61
        Me.lblTableName.Text = "-"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(9, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 19)
        Me.LabelControl4.TabIndex = 60
        Me.LabelControl4.Text = "Captain"
        '
        'lblCaptain
        '
        Me.lblCaptain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaptain.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaptain.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblCaptain.Appearance.Options.UseFont = True
        Me.lblCaptain.Appearance.Options.UseForeColor = True
        Me.lblCaptain.Location = New System.Drawing.Point(115, 67)
        Me.lblCaptain.Name = "lblCaptain"
        Me.lblCaptain.Size = New System.Drawing.Size(7, 19)
        Me.lblCaptain.TabIndex = 59
        Me.lblCaptain.Text = "-"
        '
        'ChkQuickCust
        '
        Me.ChkQuickCust.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkQuickCust.Location = New System.Drawing.Point(213, 6)
        Me.ChkQuickCust.Name = "ChkQuickCust"
        Me.ChkQuickCust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkQuickCust.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkQuickCust.Properties.Appearance.Options.UseFont = True
        Me.ChkQuickCust.Properties.Appearance.Options.UseForeColor = True
        Me.ChkQuickCust.Properties.Caption = "Quick Customer Save"
        Me.ChkQuickCust.Size = New System.Drawing.Size(163, 20)
        Me.ChkQuickCust.TabIndex = 26
        '
        'SimpleButton4
        '
        Me.SimpleButton4.AllowFocus = False
        Me.SimpleButton4.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SimpleButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton4.Appearance.Options.UseBackColor = True
        Me.SimpleButton4.Appearance.Options.UseBorderColor = True
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton4.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton4.Image = My.Resources.Resources.Clear_Shopping_Cart_29px
        Me.SimpleButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton4.ImageToTextIndent = 5
        Me.SimpleButton4.Location = New System.Drawing.Point(7, 131)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(90, 36)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "CLEAR"
    End Sub
End Class
