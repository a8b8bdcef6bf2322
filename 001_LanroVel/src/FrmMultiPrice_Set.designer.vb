<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMultiPrice_Set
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMultiPrice_Set))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhsn_sac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colCategory_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSellingPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSellIncludeTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colDifferent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colcompanycode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCategory_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RebtnDiscount = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Multi_PriceMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Multi_PriceMasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Multi_PriceMasterTableAdapter()
        Me.DrateNexOfficeDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RebtnDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Multi_PriceMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNexOfficeDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1150, 39)
        Me.Panel1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Multi Price"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = Global.LanroVel.My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(14, 8)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 29)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Save"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GridControl1)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1150, 537)
        Me.Panel2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoExEdit2, Me.RepositoryItemTextEdit2, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemSpinEdit1, Me.RebtnDiscount})
        Me.GridControl1.Size = New System.Drawing.Size(1150, 490)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColID, Me.colItem, Me.colDescription, Me.colType, Me.colhsn_sac, Me.colCategory_Name, Me.colSellingPrice, Me.colSellIncludeTax, Me.colPrice, Me.colDifferent, Me.colPer, Me.colcompanycode, Me.ColCategory_ID})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'ColID
        '
        Me.ColID.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.ColID.AppearanceCell.Options.UseForeColor = True
        Me.ColID.Caption = "ID"
        Me.ColID.FieldName = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.OptionsColumn.AllowEdit = False
        '
        'colItem
        '
        Me.colItem.Caption = "Item"
        Me.colItem.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colItem.FieldName = "Item_ID"
        Me.colItem.Image = CType(resources.GetObject("colItem.Image"), System.Drawing.Image)
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.AllowEdit = False
        Me.colItem.OptionsColumn.FixedWidth = True
        Me.colItem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Item_ID", "Total: {0}")})
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 152
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = "No Item"
        Me.RepositoryItemSearchLookUpEdit1.PopupFormSize = New System.Drawing.Size(400, 200)
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "id"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Empty.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemSearchLookUpEdit1View.OptionsBehavior.AutoExpandAllGroups = True
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowIndicator = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colDescription
        '
        Me.colDescription.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 67
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 2
        Me.colType.Width = 63
        '
        'colhsn_sac
        '
        Me.colhsn_sac.ColumnEdit = Me.RepositoryItemMemoExEdit2
        Me.colhsn_sac.FieldName = "HSN/SAC"
        Me.colhsn_sac.Name = "colhsn_sac"
        Me.colhsn_sac.OptionsColumn.AllowEdit = False
        Me.colhsn_sac.Visible = True
        Me.colhsn_sac.VisibleIndex = 3
        Me.colhsn_sac.Width = 57
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'colCategory_Name
        '
        Me.colCategory_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colCategory_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCategory_Name.Caption = "Category"
        Me.colCategory_Name.FieldName = "Category_Name"
        Me.colCategory_Name.Image = CType(resources.GetObject("colCategory_Name.Image"), System.Drawing.Image)
        Me.colCategory_Name.Name = "colCategory_Name"
        Me.colCategory_Name.OptionsColumn.AllowEdit = False
        Me.colCategory_Name.Visible = True
        Me.colCategory_Name.VisibleIndex = 4
        '
        'colSellingPrice
        '
        Me.colSellingPrice.Caption = "Selling Price"
        Me.colSellingPrice.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSellingPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSellingPrice.FieldName = "Selling Price"
        Me.colSellingPrice.Name = "colSellingPrice"
        Me.colSellingPrice.OptionsColumn.AllowEdit = False
        Me.colSellingPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Selling Price", "₹ {0:N2}")})
        Me.colSellingPrice.Visible = True
        Me.colSellingPrice.VisibleIndex = 5
        '
        'colSellIncludeTax
        '
        Me.colSellIncludeTax.Caption = "Sell Include Tax"
        Me.colSellIncludeTax.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colSellIncludeTax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSellIncludeTax.FieldName = "Sell Include Tax"
        Me.colSellIncludeTax.Name = "colSellIncludeTax"
        Me.colSellIncludeTax.OptionsColumn.AllowEdit = False
        Me.colSellIncludeTax.Visible = True
        Me.colSellIncludeTax.VisibleIndex = 6
        '
        'colPrice
        '
        Me.colPrice.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colPrice.AppearanceCell.Options.UseForeColor = True
        Me.colPrice.Caption = "Price"
        Me.colPrice.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colPrice.DisplayFormat.FormatString = " {0:n2}"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice.FieldName = "Price"
        Me.colPrice.Image = Global.LanroVel.My.Resources.Resources.BuildingBlocksSaveHeader
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Price", "{0:n2}")})
        Me.colPrice.Visible = True
        Me.colPrice.VisibleIndex = 7
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.ContextImage = CType(resources.GetObject("RepositoryItemSpinEdit1.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colDifferent
        '
        Me.colDifferent.Caption = "Different"
        Me.colDifferent.DisplayFormat.FormatString = "{0:n2}"
        Me.colDifferent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDifferent.FieldName = "Different"
        Me.colDifferent.Name = "colDifferent"
        Me.colDifferent.OptionsColumn.AllowEdit = False
        Me.colDifferent.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Different", "{0:n2}")})
        Me.colDifferent.Visible = True
        Me.colDifferent.VisibleIndex = 8
        '
        'colPer
        '
        Me.colPer.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
        Me.colPer.AppearanceCell.Options.UseForeColor = True
        Me.colPer.Caption = "Per (%)"
        Me.colPer.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colPer.DisplayFormat.FormatString = "{0:n0} "
        Me.colPer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPer.FieldName = "Per"
        Me.colPer.Name = "colPer"
        Me.colPer.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Per", "{0:n0} ")})
        Me.colPer.Visible = True
        Me.colPer.VisibleIndex = 9
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colcompanycode
        '
        Me.colcompanycode.FieldName = "Compny_ID"
        Me.colcompanycode.Name = "colcompanycode"
        '
        'ColCategory_ID
        '
        Me.ColCategory_ID.Caption = "Category_ID"
        Me.ColCategory_ID.FieldName = "Category_ID"
        Me.ColCategory_ID.Name = "ColCategory_ID"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Item Name", "Item Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.ContextImage = CType(resources.GetObject("RepositoryItemLookUpEdit1.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No Items"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.ContextImage = CType(resources.GetObject("RepositoryItemTextEdit2.ContextImage"), System.Drawing.Image)
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RebtnDiscount
        '
        Me.RebtnDiscount.AutoHeight = False
        Me.RebtnDiscount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.RebtnDiscount.Name = "RebtnDiscount"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.SimpleButton2)
        Me.Panel3.Controls.Add(Me.SimpleButton1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 490)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1150, 47)
        Me.Panel3.TabIndex = 4
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = Global.LanroVel.My.Resources.Resources.Delete
        Me.SimpleButton2.Location = New System.Drawing.Point(95, 8)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 29)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Close"
        '
        'Multi_PriceMasterBindingSource
        '
        Me.Multi_PriceMasterBindingSource.DataMember = "Multi_PriceMaster"
        Me.Multi_PriceMasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Multi_PriceMasterTableAdapter
        '
        Me.Multi_PriceMasterTableAdapter.ClearBeforeFill = True
        '
        'DrateNexOfficeDataSetBindingSource
        '
        Me.DrateNexOfficeDataSetBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.DrateNexOfficeDataSetBindingSource.Position = 0
        '
        'FrmMultiPrice_Set
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 576)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmMultiPrice_Set"
        Me.Text = " Multi Price Set"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RebtnDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Multi_PriceMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNexOfficeDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ItemTableAdapter As DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter
    Friend WithEvents DrateNex_OfficeDataSet As DrateNex_OfficeDataSet
    Friend WithEvents CompanyTableAdapter As DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Multi_PriceMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Multi_PriceMasterTableAdapter As DrateNex_OfficeDataSetTableAdapters.Multi_PriceMasterTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhsn_sac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colCategory_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents colSellIncludeTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSellingPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDifferent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcompanycode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DrateNexOfficeDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColCategory_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
