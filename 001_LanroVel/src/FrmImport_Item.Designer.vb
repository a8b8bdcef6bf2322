<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImport_Item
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
        Dim FieldInfo1 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo2 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo3 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo4 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo5 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo6 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo7 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo8 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo9 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo10 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo11 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo12 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo13 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo14 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo15 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo16 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo17 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo18 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim ExcelWorksheetSettings1 As DevExpress.DataAccess.Excel.ExcelWorksheetSettings = New DevExpress.DataAccess.Excel.ExcelWorksheetSettings()
        Dim ExcelSourceOptions1 As DevExpress.DataAccess.Excel.ExcelSourceOptions = New DevExpress.DataAccess.Excel.ExcelSourceOptions(ExcelWorksheetSettings1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImport_Item))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.ColPurchasePrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ExcelDataSource1 = New DevExpress.DataAccess.Excel.ExcelDataSource()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblFail = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuccess = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrower = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnVerify = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColHSNSAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColHSNSACDetail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSKUBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSellingPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColMeasure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAskWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColPurchasePrice
        '
        Me.ColPurchasePrice.Caption = "Purchase Price"
        Me.ColPurchasePrice.DisplayFormat.FormatString = "{0:N2}"
        Me.ColPurchasePrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColPurchasePrice.FieldName = "Purchase Price"
        Me.ColPurchasePrice.Name = "ColPurchasePrice"
        Me.ColPurchasePrice.OptionsColumn.AllowEdit = False
        Me.ColPurchasePrice.OptionsColumn.AllowFocus = False
        Me.ColPurchasePrice.Visible = True
        Me.ColPurchasePrice.VisibleIndex = 12
        Me.ColPurchasePrice.Width = 55
        '
        'SaveFileDialog1
        '
        '
        'ExcelDataSource1
        '
        Me.ExcelDataSource1.FileName = "Import_Item.xlsx"
        Me.ExcelDataSource1.Name = "ExcelDataSource1"
        Me.ExcelDataSource1.ResultSchemaSerializable = resources.GetString("ExcelDataSource1.ResultSchemaSerializable")
        FieldInfo1.Name = "Item Name"
        FieldInfo1.Type = GetType(String)
        FieldInfo2.Name = "Type"
        FieldInfo2.Type = GetType(String)
        FieldInfo3.Name = "Description"
        FieldInfo3.Type = GetType(String)
        FieldInfo4.Name = "HSN/SAC"
        FieldInfo4.Type = GetType(Double)
        FieldInfo5.Name = "HSN/SAC Detail"
        FieldInfo5.Type = GetType(String)
        FieldInfo6.Name = "IGST"
        FieldInfo6.Type = GetType(Double)
        FieldInfo7.Name = "SGST"
        FieldInfo7.Type = GetType(Double)
        FieldInfo8.Name = "CGST"
        FieldInfo8.Type = GetType(Double)
        FieldInfo9.Name = "CESS"
        FieldInfo9.Type = GetType(Double)
        FieldInfo10.Name = "SKU/Barcode"
        FieldInfo10.Type = GetType(Double)
        FieldInfo11.Name = "Cost"
        FieldInfo11.Type = GetType(Double)
        FieldInfo12.Name = "Selling Price"
        FieldInfo12.Type = GetType(Double)
        FieldInfo13.Name = "Purchase Price"
        FieldInfo13.Type = GetType(String)
        FieldInfo14.Name = "Measure"
        FieldInfo14.Type = GetType(String)
        FieldInfo15.Name = "Discount"
        FieldInfo15.Type = GetType(String)
        FieldInfo16.Name = "Group"
        FieldInfo16.Type = GetType(Double)
        FieldInfo17.Name = "Status"
        FieldInfo17.Type = GetType(Double)
        FieldInfo18.Name = "AskWeight"
        FieldInfo18.Type = GetType(String)
        Me.ExcelDataSource1.Schema.AddRange(New DevExpress.DataAccess.Excel.FieldInfo() {FieldInfo1, FieldInfo2, FieldInfo3, FieldInfo4, FieldInfo5, FieldInfo6, FieldInfo7, FieldInfo8, FieldInfo9, FieldInfo10, FieldInfo11, FieldInfo12, FieldInfo13, FieldInfo14, FieldInfo15, FieldInfo16, FieldInfo17, FieldInfo18})
        ExcelWorksheetSettings1.CellRange = Nothing
        ExcelWorksheetSettings1.WorksheetName = "Sheet1"
        ExcelSourceOptions1.ImportSettings = ExcelWorksheetSettings1
        Me.ExcelDataSource1.SourceOptions = ExcelSourceOptions1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblFail)
        Me.PanelControl2.Controls.Add(Me.lblSuccess)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.btnBrower)
        Me.PanelControl2.Controls.Add(Me.btnDownload)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Controls.Add(Me.BtnVerify)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TextBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1026, 77)
        Me.PanelControl2.TabIndex = 1
        '
        'lblFail
        '
        Me.lblFail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFail.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFail.Appearance.Options.UseFont = True
        Me.lblFail.Appearance.Options.UseForeColor = True
        Me.lblFail.Location = New System.Drawing.Point(768, 37)
        Me.lblFail.Name = "lblFail"
        Me.lblFail.Size = New System.Drawing.Size(0, 16)
        Me.lblFail.TabIndex = 10
        '
        'lblSuccess
        '
        Me.lblSuccess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuccess.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSuccess.Appearance.Options.UseFont = True
        Me.lblSuccess.Appearance.Options.UseForeColor = True
        Me.lblSuccess.Location = New System.Drawing.Point(768, 18)
        Me.lblSuccess.Name = "lblSuccess"
        Me.lblSuccess.Size = New System.Drawing.Size(0, 16)
        Me.lblSuccess.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(696, 37)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Fail"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(696, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Success"
        '
        'btnBrower
        '
        Me.btnBrower.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrower.Appearance.Options.UseFont = True
        Me.btnBrower.Image = Global.LanroVel.My.Resources.Resources.OutlookGlobe
        Me.btnBrower.Location = New System.Drawing.Point(354, 10)
        Me.btnBrower.Name = "btnBrower"
        Me.btnBrower.Size = New System.Drawing.Size(85, 28)
        Me.btnBrower.TabIndex = 6
        Me.btnBrower.Text = "Brower"
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Image = Global.LanroVel.My.Resources.Resources.computing_cloud__1_
        Me.btnDownload.Location = New System.Drawing.Point(445, 10)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(111, 28)
        Me.btnDownload.TabIndex = 5
        Me.btnDownload.Text = "Download"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Enabled = False
        Me.btnSave.Image = Global.LanroVel.My.Resources.Resources.save__1_
        Me.btnSave.Location = New System.Drawing.Point(165, 42)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'BtnVerify
        '
        Me.BtnVerify.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerify.Appearance.Options.UseFont = True
        Me.BtnVerify.Image = Global.LanroVel.My.Resources.Resources.check__1_
        Me.BtnVerify.Location = New System.Drawing.Point(76, 42)
        Me.BtnVerify.Name = "BtnVerify"
        Me.BtnVerify.Size = New System.Drawing.Size(85, 28)
        Me.BtnVerify.TabIndex = 3
        Me.BtnVerify.Text = "Varify"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Select File"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(77, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(271, 22)
        Me.TextBox1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 79)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1026, 393)
        Me.PanelControl3.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ExcelDataSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1022, 389)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColItemName, Me.ColType, Me.ColDescription, Me.ColHSNSAC, Me.ColHSNSACDetail, Me.ColIGST, Me.ColSGST, Me.ColCGST, Me.ColCESS, Me.ColSKUBarcode, Me.ColCost, Me.ColSellingPrice, Me.ColPurchasePrice, Me.ColMeasure, Me.ColDiscount, Me.ColGroup, Me.ColStatus, Me.ColAskWeight})
        GridFormatRule1.Column = Me.ColPurchasePrice
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "Iif([Purchase Price] = null, 0, [Purchase Price])"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.RowHeight = 40
        '
        'ColItemName
        '
        Me.ColItemName.Caption = "Item Name"
        Me.ColItemName.FieldName = "Item Name"
        Me.ColItemName.Name = "ColItemName"
        Me.ColItemName.OptionsColumn.AllowEdit = False
        Me.ColItemName.OptionsColumn.AllowFocus = False
        Me.ColItemName.Visible = True
        Me.ColItemName.VisibleIndex = 0
        Me.ColItemName.Width = 56
        '
        'ColType
        '
        Me.ColType.Caption = "Type"
        Me.ColType.FieldName = "Type"
        Me.ColType.Name = "ColType"
        Me.ColType.OptionsColumn.AllowEdit = False
        Me.ColType.OptionsColumn.AllowFocus = False
        Me.ColType.Visible = True
        Me.ColType.VisibleIndex = 1
        Me.ColType.Width = 56
        '
        'ColDescription
        '
        Me.ColDescription.Caption = "Description"
        Me.ColDescription.FieldName = "Description"
        Me.ColDescription.Name = "ColDescription"
        Me.ColDescription.OptionsColumn.AllowEdit = False
        Me.ColDescription.OptionsColumn.AllowFocus = False
        Me.ColDescription.Visible = True
        Me.ColDescription.VisibleIndex = 2
        Me.ColDescription.Width = 56
        '
        'ColHSNSAC
        '
        Me.ColHSNSAC.Caption = "HSN/SAC"
        Me.ColHSNSAC.FieldName = "HSN/SAC"
        Me.ColHSNSAC.Name = "ColHSNSAC"
        Me.ColHSNSAC.OptionsColumn.AllowEdit = False
        Me.ColHSNSAC.OptionsColumn.AllowFocus = False
        Me.ColHSNSAC.Visible = True
        Me.ColHSNSAC.VisibleIndex = 3
        Me.ColHSNSAC.Width = 56
        '
        'ColHSNSACDetail
        '
        Me.ColHSNSACDetail.Caption = "HSN/SAC Detail"
        Me.ColHSNSACDetail.FieldName = "HSN/SAC Detail"
        Me.ColHSNSACDetail.Name = "ColHSNSACDetail"
        Me.ColHSNSACDetail.OptionsColumn.AllowEdit = False
        Me.ColHSNSACDetail.OptionsColumn.AllowFocus = False
        Me.ColHSNSACDetail.Visible = True
        Me.ColHSNSACDetail.VisibleIndex = 4
        Me.ColHSNSACDetail.Width = 57
        '
        'ColIGST
        '
        Me.ColIGST.Caption = "IGST"
        Me.ColIGST.DisplayFormat.FormatString = "{0:N0}"
        Me.ColIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColIGST.FieldName = "IGST"
        Me.ColIGST.Name = "ColIGST"
        Me.ColIGST.OptionsColumn.AllowEdit = False
        Me.ColIGST.OptionsColumn.AllowFocus = False
        Me.ColIGST.Visible = True
        Me.ColIGST.VisibleIndex = 5
        Me.ColIGST.Width = 55
        '
        'ColSGST
        '
        Me.ColSGST.Caption = "SGST"
        Me.ColSGST.DisplayFormat.FormatString = "{0:N0}"
        Me.ColSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSGST.FieldName = "SGST"
        Me.ColSGST.Name = "ColSGST"
        Me.ColSGST.OptionsColumn.AllowEdit = False
        Me.ColSGST.OptionsColumn.AllowFocus = False
        Me.ColSGST.Visible = True
        Me.ColSGST.VisibleIndex = 6
        Me.ColSGST.Width = 55
        '
        'ColCGST
        '
        Me.ColCGST.Caption = "CGST"
        Me.ColCGST.DisplayFormat.FormatString = "{0:N0}"
        Me.ColCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCGST.FieldName = "CGST"
        Me.ColCGST.Name = "ColCGST"
        Me.ColCGST.OptionsColumn.AllowEdit = False
        Me.ColCGST.OptionsColumn.AllowFocus = False
        Me.ColCGST.Visible = True
        Me.ColCGST.VisibleIndex = 7
        Me.ColCGST.Width = 55
        '
        'ColCESS
        '
        Me.ColCESS.Caption = "CESS"
        Me.ColCESS.DisplayFormat.FormatString = "{0:N0}"
        Me.ColCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCESS.FieldName = "CESS"
        Me.ColCESS.Name = "ColCESS"
        Me.ColCESS.OptionsColumn.AllowEdit = False
        Me.ColCESS.OptionsColumn.AllowFocus = False
        Me.ColCESS.Visible = True
        Me.ColCESS.VisibleIndex = 8
        Me.ColCESS.Width = 55
        '
        'ColSKUBarcode
        '
        Me.ColSKUBarcode.Caption = "SKU/Barcode"
        Me.ColSKUBarcode.FieldName = "SKU/Barcode"
        Me.ColSKUBarcode.Name = "ColSKUBarcode"
        Me.ColSKUBarcode.OptionsColumn.AllowEdit = False
        Me.ColSKUBarcode.OptionsColumn.AllowFocus = False
        Me.ColSKUBarcode.Visible = True
        Me.ColSKUBarcode.VisibleIndex = 9
        Me.ColSKUBarcode.Width = 55
        '
        'ColCost
        '
        Me.ColCost.Caption = "Cost"
        Me.ColCost.DisplayFormat.FormatString = "{0:N2}"
        Me.ColCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCost.FieldName = "Cost"
        Me.ColCost.Name = "ColCost"
        Me.ColCost.OptionsColumn.AllowEdit = False
        Me.ColCost.OptionsColumn.AllowFocus = False
        Me.ColCost.Visible = True
        Me.ColCost.VisibleIndex = 10
        Me.ColCost.Width = 55
        '
        'ColSellingPrice
        '
        Me.ColSellingPrice.Caption = "Selling Price"
        Me.ColSellingPrice.DisplayFormat.FormatString = "{0:N2}"
        Me.ColSellingPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSellingPrice.FieldName = "Selling Price"
        Me.ColSellingPrice.Name = "ColSellingPrice"
        Me.ColSellingPrice.OptionsColumn.AllowEdit = False
        Me.ColSellingPrice.OptionsColumn.AllowFocus = False
        Me.ColSellingPrice.Visible = True
        Me.ColSellingPrice.VisibleIndex = 11
        Me.ColSellingPrice.Width = 55
        '
        'ColMeasure
        '
        Me.ColMeasure.Caption = "Measure"
        Me.ColMeasure.FieldName = "Measure"
        Me.ColMeasure.Name = "ColMeasure"
        Me.ColMeasure.OptionsColumn.AllowEdit = False
        Me.ColMeasure.OptionsColumn.AllowFocus = False
        Me.ColMeasure.Visible = True
        Me.ColMeasure.VisibleIndex = 13
        Me.ColMeasure.Width = 55
        '
        'ColDiscount
        '
        Me.ColDiscount.Caption = "Discount"
        Me.ColDiscount.DisplayFormat.FormatString = "{0:N2}"
        Me.ColDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColDiscount.FieldName = "Discount"
        Me.ColDiscount.Name = "ColDiscount"
        Me.ColDiscount.OptionsColumn.AllowEdit = False
        Me.ColDiscount.OptionsColumn.AllowFocus = False
        Me.ColDiscount.Visible = True
        Me.ColDiscount.VisibleIndex = 14
        Me.ColDiscount.Width = 55
        '
        'ColGroup
        '
        Me.ColGroup.Caption = "Group"
        Me.ColGroup.FieldName = "Group"
        Me.ColGroup.Name = "ColGroup"
        Me.ColGroup.OptionsColumn.AllowEdit = False
        Me.ColGroup.OptionsColumn.AllowFocus = False
        Me.ColGroup.Visible = True
        Me.ColGroup.VisibleIndex = 15
        Me.ColGroup.Width = 55
        '
        'ColStatus
        '
        Me.ColStatus.Caption = "Status"
        Me.ColStatus.FieldName = "Status"
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.OptionsColumn.AllowEdit = False
        Me.ColStatus.OptionsColumn.AllowFocus = False
        Me.ColStatus.Visible = True
        Me.ColStatus.VisibleIndex = 16
        Me.ColStatus.Width = 55
        '
        'ColAskWeight
        '
        Me.ColAskWeight.Caption = "AskWeight"
        Me.ColAskWeight.FieldName = "AskWeight"
        Me.ColAskWeight.Name = "ColAskWeight"
        Me.ColAskWeight.OptionsColumn.AllowEdit = False
        Me.ColAskWeight.OptionsColumn.AllowFocus = False
        Me.ColAskWeight.Visible = True
        Me.ColAskWeight.VisibleIndex = 17
        Me.ColAskWeight.Width = 79
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1030, 474)
        Me.PanelControl1.TabIndex = 0
        '
        'FrmImport_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 474)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmImport_Item"
        Me.Text = " Import Item"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExcelDataSource1 As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBrower As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnVerify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColHSNSAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColHSNSACDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSKUBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSellingPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPurchasePrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColMeasure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAskWeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSuccess As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
