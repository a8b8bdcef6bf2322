<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerProductMatrixMonthWIse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerProductMatrixMonthWIse))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CmdContact = New DevExpress.XtraEditors.LookUpEdit()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColSKUBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColMeasure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CmdContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.CmdContact)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(826, 53)
        Me.PanelControl1.TabIndex = 0
        '
        'CmdContact
        '
        Me.CmdContact.Location = New System.Drawing.Point(73, 10)
        Me.CmdContact.Name = "CmdContact"
        Me.CmdContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdContact.Properties.Appearance.Options.UseFont = True
        Me.CmdContact.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmdContact.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name")})
        Me.CmdContact.Properties.DataSource = Me.BusinessBindingSource
        Me.CmdContact.Properties.DisplayMember = "Business Name"
        Me.CmdContact.Properties.NullText = ""
        Me.CmdContact.Properties.ValueMember = "id"
        Me.CmdContact.Size = New System.Drawing.Size(193, 26)
        Me.CmdContact.TabIndex = 7
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(280, 9)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(82, 30)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Search"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Contact"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(826, 597)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(822, 593)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Sales_ItemWiseReport"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery1.Name = "Sales_ItemWiseReport"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Global.System.Int32)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Global.System.Int32)
        QueryParameter2.ValueInfo = "0"
        CustomSqlQuery1.Parameters.Add(QueryParameter1)
        CustomSqlQuery1.Parameters.Add(QueryParameter2)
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColSKUBarcode, Me.colItemName, Me.ColGroupName, Me.ColMeasure, Me.GridColumn1, Me.colQuantity})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Quantity", Me.colQuantity, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.RtfPageHeader = resources.GetString("GridView1.OptionsPrint.RtfPageHeader")
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'ColSKUBarcode
        '
        Me.ColSKUBarcode.AppearanceCell.Options.UseTextOptions = True
        Me.ColSKUBarcode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColSKUBarcode.AppearanceHeader.Options.UseTextOptions = True
        Me.ColSKUBarcode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColSKUBarcode.Caption = "SKU/Barcode"
        Me.ColSKUBarcode.FieldName = "SKU/Barcode"
        Me.ColSKUBarcode.Name = "ColSKUBarcode"
        Me.ColSKUBarcode.OptionsColumn.AllowEdit = False
        Me.ColSKUBarcode.OptionsColumn.AllowFocus = False
        Me.ColSKUBarcode.Visible = True
        Me.ColSKUBarcode.VisibleIndex = 0
        '
        'colItemName
        '
        Me.colItemName.AppearanceCell.Options.UseTextOptions = True
        Me.colItemName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemName.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.AllowFocus = False
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 1
        '
        'ColGroupName
        '
        Me.ColGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.ColGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.ColGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColGroupName.Caption = "Category"
        Me.ColGroupName.FieldName = "Group Name"
        Me.ColGroupName.Name = "ColGroupName"
        Me.ColGroupName.OptionsColumn.AllowEdit = False
        Me.ColGroupName.OptionsColumn.AllowFocus = False
        Me.ColGroupName.Visible = True
        Me.ColGroupName.VisibleIndex = 2
        '
        'ColMeasure
        '
        Me.ColMeasure.AppearanceCell.Options.UseTextOptions = True
        Me.ColMeasure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColMeasure.AppearanceHeader.Options.UseTextOptions = True
        Me.ColMeasure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColMeasure.Caption = "Measure"
        Me.ColMeasure.FieldName = "Measure"
        Me.ColMeasure.Name = "ColMeasure"
        Me.ColMeasure.OptionsColumn.AllowEdit = False
        Me.ColMeasure.OptionsColumn.AllowFocus = False
        Me.ColMeasure.Visible = True
        Me.ColMeasure.VisibleIndex = 3
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.FieldName = "Month - Year"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.AppearanceHeader.Options.UseTextOptions = True
        Me.colQuantity.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.OptionsColumn.AllowEdit = False
        Me.colQuantity.OptionsColumn.AllowFocus = False
        Me.colQuantity.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Quantity", "{0:n2}")})
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 5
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
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'CustomerProductMatrixMonthWIse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CustomerProductMatrixMonthWIse"
        Me.Size = New System.Drawing.Size(826, 650)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CmdContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents CmdContact As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusinessTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter
    Friend WithEvents colItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColMeasure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSKUBarcode As DevExpress.XtraGrid.Columns.GridColumn
End Class
