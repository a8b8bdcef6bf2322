<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sales_Return_DateWise_Reprot
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sales_Return_DateWise_Reprot))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotDisount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotTaxbleValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotGrandTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Sale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProfite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1237, 53)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(375, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 27)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Search"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(200, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "To Date"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "From Date"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(256, 17)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit2.TabIndex = 2
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(86, 17)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit1.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1237, 597)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1233, 593)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Sales_DateWiseReport"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "Sales_DateWiseReport"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Date)
        QueryParameter2.ValueInfo = "1753-01-01"
        QueryParameter3.Name = "Parameter3"
        QueryParameter3.Type = GetType(Date)
        QueryParameter3.ValueInfo = "1753-01-01"
        CustomSqlQuery1.Parameters.Add(QueryParameter1)
        CustomSqlQuery1.Parameters.Add(QueryParameter2)
        CustomSqlQuery1.Parameters.Add(QueryParameter3)
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceDate, Me.colQty, Me.colTotDisount, Me.colTotTaxbleValue, Me.colTotTax, Me.colTotIGST, Me.colTotSGST, Me.colTotCGST, Me.colTotCESS, Me.colTotGrandTot, Me.colCost, Me.colTotCost, Me.Col_Sale, Me.colSales, Me.colProfite})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Qty", Me.colQty, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotDisount", Me.colTotDisount, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotTaxbleValue", Me.colTotTaxbleValue, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotTax", Me.colTotTax, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotGrandTot", Me.colTotGrandTot, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cost", Me.colCost, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCost", Me.colTotCost, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sale", Me.Col_Sale, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sales", Me.colSales, "₹ {0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Profite", Me.colProfite, "₹ {0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.RtfPageHeader = resources.GetString("GridView1.OptionsPrint.RtfPageHeader")
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colInvoiceDate
        '
        Me.colInvoiceDate.AppearanceCell.Options.UseTextOptions = True
        Me.colInvoiceDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInvoiceDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colInvoiceDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInvoiceDate.Caption = "Date"
        Me.colInvoiceDate.FieldName = "Invoice Date"
        Me.colInvoiceDate.Name = "colInvoiceDate"
        Me.colInvoiceDate.OptionsColumn.AllowEdit = False
        Me.colInvoiceDate.OptionsColumn.AllowFocus = False
        Me.colInvoiceDate.Visible = True
        Me.colInvoiceDate.VisibleIndex = 0
        '
        'colQty
        '
        Me.colQty.AppearanceCell.Options.UseTextOptions = True
        Me.colQty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQty.DisplayFormat.FormatString = "{0:n2}"
        Me.colQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.OptionsColumn.AllowEdit = False
        Me.colQty.OptionsColumn.AllowFocus = False
        Me.colQty.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Qty", "{0:n2}")})
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 1
        '
        'colTotDisount
        '
        Me.colTotDisount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotDisount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotDisount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotDisount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotDisount.Caption = "Tot Discount"
        Me.colTotDisount.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotDisount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotDisount.FieldName = "TotDisount"
        Me.colTotDisount.Name = "colTotDisount"
        Me.colTotDisount.OptionsColumn.AllowEdit = False
        Me.colTotDisount.OptionsColumn.AllowFocus = False
        Me.colTotDisount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotDisount", "₹ {0:n2}")})
        Me.colTotDisount.Visible = True
        Me.colTotDisount.VisibleIndex = 2
        '
        'colTotTaxbleValue
        '
        Me.colTotTaxbleValue.AppearanceCell.Options.UseTextOptions = True
        Me.colTotTaxbleValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotTaxbleValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotTaxbleValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotTaxbleValue.Caption = "Tot Taxable Value"
        Me.colTotTaxbleValue.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotTaxbleValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotTaxbleValue.FieldName = "TotTaxbleValue"
        Me.colTotTaxbleValue.Name = "colTotTaxbleValue"
        Me.colTotTaxbleValue.OptionsColumn.AllowEdit = False
        Me.colTotTaxbleValue.OptionsColumn.AllowFocus = False
        Me.colTotTaxbleValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotTaxbleValue", "₹ {0:n2}")})
        Me.colTotTaxbleValue.Visible = True
        Me.colTotTaxbleValue.VisibleIndex = 3
        '
        'colTotTax
        '
        Me.colTotTax.AppearanceCell.Options.UseTextOptions = True
        Me.colTotTax.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotTax.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotTax.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotTax.Caption = "Tot Tax"
        Me.colTotTax.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotTax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotTax.FieldName = "TotTax"
        Me.colTotTax.Name = "colTotTax"
        Me.colTotTax.OptionsColumn.AllowEdit = False
        Me.colTotTax.OptionsColumn.AllowFocus = False
        Me.colTotTax.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotTax", "₹ {0:n2}")})
        Me.colTotTax.Visible = True
        Me.colTotTax.VisibleIndex = 4
        '
        'colTotIGST
        '
        Me.colTotIGST.AppearanceCell.Options.UseTextOptions = True
        Me.colTotIGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotIGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotIGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotIGST.Caption = "Tot IGST"
        Me.colTotIGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotIGST.FieldName = "TotIGST"
        Me.colTotIGST.Name = "colTotIGST"
        Me.colTotIGST.OptionsColumn.AllowEdit = False
        Me.colTotIGST.OptionsColumn.AllowFocus = False
        Me.colTotIGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotIGST", "₹ {0:n2}")})
        '
        'colTotSGST
        '
        Me.colTotSGST.AppearanceCell.Options.UseTextOptions = True
        Me.colTotSGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotSGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotSGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotSGST.Caption = "Tot SGST"
        Me.colTotSGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotSGST.FieldName = "TotSGST"
        Me.colTotSGST.Name = "colTotSGST"
        Me.colTotSGST.OptionsColumn.AllowEdit = False
        Me.colTotSGST.OptionsColumn.AllowFocus = False
        Me.colTotSGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotSGST", "₹ {0:n2}")})
        '
        'colTotCGST
        '
        Me.colTotCGST.AppearanceCell.Options.UseTextOptions = True
        Me.colTotCGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotCGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCGST.Caption = "TOt CGST"
        Me.colTotCGST.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotCGST.FieldName = "TotCGST"
        Me.colTotCGST.Name = "colTotCGST"
        Me.colTotCGST.OptionsColumn.AllowEdit = False
        Me.colTotCGST.OptionsColumn.AllowFocus = False
        Me.colTotCGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCGST", "₹ {0:n2}")})
        '
        'colTotCESS
        '
        Me.colTotCESS.AppearanceCell.Options.UseTextOptions = True
        Me.colTotCESS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCESS.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotCESS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCESS.Caption = "Tot CESS"
        Me.colTotCESS.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotCESS.FieldName = "TotCESS"
        Me.colTotCESS.Name = "colTotCESS"
        Me.colTotCESS.OptionsColumn.AllowEdit = False
        Me.colTotCESS.OptionsColumn.AllowFocus = False
        Me.colTotCESS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCESS", "₹ {0:n2}")})
        '
        'colTotGrandTot
        '
        Me.colTotGrandTot.AppearanceCell.Options.UseTextOptions = True
        Me.colTotGrandTot.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotGrandTot.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotGrandTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotGrandTot.Caption = "Grand Total"
        Me.colTotGrandTot.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotGrandTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotGrandTot.FieldName = "TotGrandTot"
        Me.colTotGrandTot.Name = "colTotGrandTot"
        Me.colTotGrandTot.OptionsColumn.AllowEdit = False
        Me.colTotGrandTot.OptionsColumn.AllowFocus = False
        Me.colTotGrandTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotGrandTot", "₹ {0:n2}")})
        Me.colTotGrandTot.Visible = True
        Me.colTotGrandTot.VisibleIndex = 5
        '
        'colCost
        '
        Me.colCost.AppearanceCell.Options.UseTextOptions = True
        Me.colCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCost.Caption = "Cost"
        Me.colCost.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        Me.colCost.OptionsColumn.AllowFocus = False
        Me.colCost.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cost", "₹ {0:n2}")})
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 6
        '
        'colTotCost
        '
        Me.colTotCost.AppearanceCell.Options.UseTextOptions = True
        Me.colTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCost.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotCost.Caption = "Tot Cost"
        Me.colTotCost.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotCost.FieldName = "TotCost"
        Me.colTotCost.Name = "colTotCost"
        Me.colTotCost.OptionsColumn.AllowEdit = False
        Me.colTotCost.OptionsColumn.AllowFocus = False
        Me.colTotCost.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCost", "₹ {0:n2}")})
        Me.colTotCost.Visible = True
        Me.colTotCost.VisibleIndex = 7
        '
        'Col_Sale
        '
        Me.Col_Sale.AppearanceCell.Options.UseTextOptions = True
        Me.Col_Sale.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Col_Sale.AppearanceHeader.Options.UseTextOptions = True
        Me.Col_Sale.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Col_Sale.Caption = "Sale"
        Me.Col_Sale.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.Col_Sale.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Col_Sale.FieldName = "Sale"
        Me.Col_Sale.Name = "Col_Sale"
        Me.Col_Sale.OptionsColumn.AllowEdit = False
        Me.Col_Sale.OptionsColumn.AllowFocus = False
        Me.Col_Sale.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sale", "₹ {0:n2}")})
        Me.Col_Sale.Visible = True
        Me.Col_Sale.VisibleIndex = 8
        '
        'colSales
        '
        Me.colSales.AppearanceCell.Options.UseTextOptions = True
        Me.colSales.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSales.AppearanceHeader.Options.UseTextOptions = True
        Me.colSales.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSales.Caption = "Total Sale"
        Me.colSales.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSales.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSales.FieldName = "Sales"
        Me.colSales.Name = "colSales"
        Me.colSales.OptionsColumn.AllowEdit = False
        Me.colSales.OptionsColumn.AllowFocus = False
        Me.colSales.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sales", "₹ {0:n2}")})
        Me.colSales.Visible = True
        Me.colSales.VisibleIndex = 9
        '
        'colProfite
        '
        Me.colProfite.AppearanceCell.Options.UseTextOptions = True
        Me.colProfite.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProfite.AppearanceHeader.Options.UseTextOptions = True
        Me.colProfite.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProfite.Caption = "Profite"
        Me.colProfite.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colProfite.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProfite.FieldName = "Profite"
        Me.colProfite.Name = "colProfite"
        Me.colProfite.OptionsColumn.AllowEdit = False
        Me.colProfite.OptionsColumn.AllowFocus = False
        Me.colProfite.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Profite", "₹ {0:n2}")})
        Me.colProfite.Visible = True
        Me.colProfite.VisibleIndex = 10
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.InsertGalleryImage("sort.png", "devav/actions/reverssort_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("devav/actions/reverssort_32x32.png"), 0)
        Me.ImageCollection1.Images.SetKeyName(0, "sort.png")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.GroupDiagramStylesClassic, "group.png", GetType(My.Resources.Resources), 1, "GroupDiagramStylesClassic")
        Me.ImageCollection1.Images.SetKeyName(1, "group.png")
        Me.ImageCollection1.Images.SetKeyName(2, "SortRemoveAllSorts.png")
        Me.ImageCollection1.Images.SetKeyName(3, "GroupItems.png")
        Me.ImageCollection1.Images.SetKeyName(4, "FilterClear.png")
        Me.ImageCollection1.Images.SetKeyName(5, "FilterNew.png")
        Me.ImageCollection1.Images.SetKeyName(6, "SortUp.png")
        Me.ImageCollection1.Images.SetKeyName(7, "GroupLevel.png")
        Me.ImageCollection1.Images.SetKeyName(8, "Time_16x16.png")
        Me.ImageCollection1.Images.SetKeyName(9, "SortDown.png")
        Me.ImageCollection1.Images.SetKeyName(10, "MailMergeMergeToFax.png")
        '
        'Sales_Return_DateWise_Reprot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "Sales_Return_DateWise_Reprot"
        Me.Size = New System.Drawing.Size(1237, 650)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents colInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotDisount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotTaxbleValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotGrandTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProfite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Col_Sale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
