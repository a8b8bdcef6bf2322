<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sale_InvoiceWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sale_InvoiceWindow))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDateOccuring1 As DevExpress.XtraEditors.FormatConditionRuleDateOccuring = New DevExpress.XtraEditors.FormatConditionRuleDateOccuring()
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table9 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table12 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column67 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column74 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column93 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column112 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table10 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column111 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table11 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column107 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column121 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table15 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join6 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo5 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join5 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo6 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join8 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo8 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join9 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo10 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim SelectQuery4 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table14 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column113 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table13 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join10 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo11 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.buttonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillingAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShippingAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCounter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColUser_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CoUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSaleInvoice_BusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSaleman_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colDueDate
        '
        Me.colDueDate.FieldName = "Due Date"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.Visible = True
        Me.colDueDate.VisibleIndex = 3
        Me.colDueDate.Width = 57
        '
        'buttonImages
        '
        Me.buttonImages.ImageStream = CType(resources.GetObject("buttonImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.buttonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.buttonImages.Images.SetKeyName(0, "glyph-backg-normal.png")
        Me.buttonImages.Images.SetKeyName(1, "glyph-backg-hover.png")
        Me.buttonImages.Images.SetKeyName(2, "glyph-backg-pressed.png")
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBusinessName, Me.colInvoiceID, Me.colInvoiceDate, Me.colDueDate, Me.colBillingAddress, Me.colShippingAddress, Me.colGroupName, Me.colTotalDiscount, Me.colTotalTaxable, Me.colGrandTotal, Me.colid, Me.ColCounter_Name, Me.ColUser_ID, Me.CoUserName, Me.ColSaleInvoice_BusinessName, Me.ColSaleman_Name})
        GridFormatRule1.Column = Me.colDueDate
        GridFormatRule1.ColumnApplyTo = Me.colDueDate
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleDateOccuring1.DateType = CType((DevExpress.XtraEditors.FilterDateType.Today Or DevExpress.XtraEditors.FilterDateType.Yesterday), DevExpress.XtraEditors.FilterDateType)
        FormatConditionRuleDateOccuring1.PredefinedName = "Red Text"
        GridFormatRule1.Rule = FormatConditionRuleDateOccuring1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditForm
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroupName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'StubGlyphOptions1
        '
        StubGlyphOptions1.Type = DevExpress.Utils.Drawing.GlyphBackgroundType.Square
        '
        'BehaviorManager1
        '
        Me.BehaviorManager1.SetBehaviors(Me.colBusinessName, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions1, New System.Drawing.Size(16, 16))})
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 1
        Me.colBusinessName.Width = 59
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Image = CType(resources.GetObject("colInvoiceID.Image"), System.Drawing.Image)
        Me.colInvoiceID.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 0
        Me.colInvoiceID.Width = 59
        '
        'colInvoiceDate
        '
        Me.colInvoiceDate.Caption = "Date"
        Me.colInvoiceDate.FieldName = "Invoice Date"
        Me.colInvoiceDate.Name = "colInvoiceDate"
        Me.colInvoiceDate.Visible = True
        Me.colInvoiceDate.VisibleIndex = 2
        Me.colInvoiceDate.Width = 69
        '
        'colBillingAddress
        '
        Me.colBillingAddress.FieldName = "Billing Address"
        Me.colBillingAddress.Name = "colBillingAddress"
        Me.colBillingAddress.Visible = True
        Me.colBillingAddress.VisibleIndex = 4
        Me.colBillingAddress.Width = 57
        '
        'colShippingAddress
        '
        Me.colShippingAddress.FieldName = "Shipping Address"
        Me.colShippingAddress.Name = "colShippingAddress"
        Me.colShippingAddress.Visible = True
        Me.colShippingAddress.VisibleIndex = 5
        Me.colShippingAddress.Width = 57
        '
        'colGroupName
        '
        Me.colGroupName.Caption = "Group"
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 6
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 6
        Me.colTotalDiscount.Width = 57
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 7
        Me.colTotalTaxable.Width = 57
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 8
        Me.colGrandTotal.Width = 57
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 9
        Me.colid.Width = 66
        '
        'ColCounter_Name
        '
        Me.ColCounter_Name.Caption = "Counter Name"
        Me.ColCounter_Name.FieldName = "Counter_Name"
        Me.ColCounter_Name.Name = "ColCounter_Name"
        Me.ColCounter_Name.Visible = True
        Me.ColCounter_Name.VisibleIndex = 10
        '
        'ColUser_ID
        '
        Me.ColUser_ID.Caption = "User_ID"
        Me.ColUser_ID.FieldName = "User_ID"
        Me.ColUser_ID.Name = "ColUser_ID"
        Me.ColUser_ID.OptionsColumn.AllowEdit = False
        Me.ColUser_ID.OptionsColumn.AllowFocus = False
        '
        'CoUserName
        '
        Me.CoUserName.Caption = "UserName"
        Me.CoUserName.FieldName = "UserName"
        Me.CoUserName.Name = "CoUserName"
        Me.CoUserName.Visible = True
        Me.CoUserName.VisibleIndex = 11
        '
        'ColSaleInvoice_BusinessName
        '
        Me.ColSaleInvoice_BusinessName.Caption = "Sale Invoice_Business Name"
        Me.ColSaleInvoice_BusinessName.FieldName = "Sale Invoice_Business Name"
        Me.ColSaleInvoice_BusinessName.Name = "ColSaleInvoice_BusinessName"
        Me.ColSaleInvoice_BusinessName.OptionsColumn.AllowEdit = False
        Me.ColSaleInvoice_BusinessName.OptionsColumn.AllowFocus = False
        '
        'ColSaleman_Name
        '
        Me.ColSaleman_Name.Caption = "Saleman_Name"
        Me.ColSaleman_Name.FieldName = "Saleman_Name"
        Me.ColSaleman_Name.Name = "ColSaleman_Name"
        Me.ColSaleman_Name.OptionsColumn.AllowEdit = False
        Me.ColSaleman_Name.OptionsColumn.AllowFocus = False
        Me.ColSaleman_Name.Visible = True
        Me.ColSaleman_Name.VisibleIndex = 12
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(15, 15)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(623, 435)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Sale Invoice"
        Me.BindingSource1.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        ColumnExpression10.ColumnName = "Business Name"
        Table9.MetaSerializable = "185|30|125|379"
        Table9.Name = "Business"
        ColumnExpression10.Table = Table9
        Column6.Expression = ColumnExpression10
        ColumnExpression21.ColumnName = "Invoice ID"
        Table12.MetaSerializable = "30|30|125|721"
        Table12.Name = "Sale Invoice"
        ColumnExpression21.Table = Table12
        Column19.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "Invoice Date"
        ColumnExpression22.Table = Table12
        Column30.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "Due Date"
        ColumnExpression23.Table = Table12
        Column36.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "Billing Address"
        ColumnExpression24.Table = Table12
        Column43.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "Shipping Address"
        ColumnExpression25.Table = Table12
        Column67.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "Total Discount"
        ColumnExpression26.Table = Table12
        Column74.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "Total Taxable"
        ColumnExpression27.Table = Table12
        Column14.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "Grand Total"
        ColumnExpression28.Table = Table12
        Column37.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "id"
        ColumnExpression29.Table = Table12
        Column93.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "GroupName"
        Table10.MetaSerializable = "340|30|125|113"
        Table10.Name = "tblBusinessGroup"
        ColumnExpression30.Table = Table10
        Column112.Expression = ColumnExpression30
        ColumnExpression3.ColumnName = "Counter_Name"
        ColumnExpression3.Table = Table12
        Column20.Expression = ColumnExpression3
        ColumnExpression7.ColumnName = "User_ID"
        ColumnExpression7.Table = Table12
        Column111.Expression = ColumnExpression7
        ColumnExpression12.ColumnName = "UserName"
        Table11.MetaSerializable = "495|30|125|208"
        Table11.Name = "Login"
        ColumnExpression12.Table = Table11
        Column16.Expression = ColumnExpression12
        Column107.[Alias] = "Sale Invoice_Business Name"
        ColumnExpression15.ColumnName = "Business Name"
        ColumnExpression15.Table = Table12
        Column107.Expression = ColumnExpression15
        ColumnExpression17.ColumnName = "Saleman_Name"
        Table15.MetaSerializable = "650|30|125|189"
        Table15.Name = "SalesMan_Master"
        ColumnExpression17.Table = Table15
        Column121.Expression = ColumnExpression17
        SelectQuery3.Columns.Add(Column6)
        SelectQuery3.Columns.Add(Column19)
        SelectQuery3.Columns.Add(Column30)
        SelectQuery3.Columns.Add(Column36)
        SelectQuery3.Columns.Add(Column43)
        SelectQuery3.Columns.Add(Column67)
        SelectQuery3.Columns.Add(Column74)
        SelectQuery3.Columns.Add(Column14)
        SelectQuery3.Columns.Add(Column37)
        SelectQuery3.Columns.Add(Column93)
        SelectQuery3.Columns.Add(Column112)
        SelectQuery3.Columns.Add(Column20)
        SelectQuery3.Columns.Add(Column111)
        SelectQuery3.Columns.Add(Column16)
        SelectQuery3.Columns.Add(Column107)
        SelectQuery3.Columns.Add(Column121)
        SelectQuery3.FilterString = "[Sale Invoice.Company Code] = ?Parameter1"
        SelectQuery3.GroupFilterString = ""
        SelectQuery3.MetaSerializable = "20|20|100|222"
        SelectQuery3.Name = "Sale Invoice"
        QueryParameter3.Name = "Parameter1"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "0"
        SelectQuery3.Parameters.Add(QueryParameter3)
        RelationColumnInfo5.NestedKeyColumn = "id"
        RelationColumnInfo5.ParentKeyColumn = "Business Name"
        Join6.KeyColumns.Add(RelationColumnInfo5)
        Join6.Nested = Table9
        Join6.Parent = Table12
        Join6.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo6.NestedKeyColumn = "id"
        RelationColumnInfo6.ParentKeyColumn = "Group"
        Join5.KeyColumns.Add(RelationColumnInfo6)
        Join5.Nested = Table10
        Join5.Parent = Table12
        Join5.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo8.NestedKeyColumn = "id"
        RelationColumnInfo8.ParentKeyColumn = "User_ID"
        Join8.KeyColumns.Add(RelationColumnInfo8)
        Join8.Nested = Table11
        Join8.Parent = Table12
        Join8.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo10.NestedKeyColumn = "Salesman_ID"
        RelationColumnInfo10.ParentKeyColumn = "Salesman_ID"
        Join9.KeyColumns.Add(RelationColumnInfo10)
        Join9.Nested = Table15
        Join9.Parent = Table12
        Join9.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery3.Relations.Add(Join6)
        SelectQuery3.Relations.Add(Join5)
        SelectQuery3.Relations.Add(Join8)
        SelectQuery3.Relations.Add(Join9)
        SelectQuery3.Tables.Add(Table12)
        SelectQuery3.Tables.Add(Table9)
        SelectQuery3.Tables.Add(Table10)
        SelectQuery3.Tables.Add(Table11)
        SelectQuery3.Tables.Add(Table15)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Business Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(179, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(15, 15, 5, 15)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SeparatorControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(936, 465)
        Me.SplitContainerControl1.SplitterPosition = 288
        Me.SplitContainerControl1.TabIndex = 3
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(249, 91)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl3.TabIndex = 44
        Me.LabelControl3.Text = "HSN"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(212, 91)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl2.TabIndex = 43
        Me.LabelControl2.Text = "SOLD"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(7, 75)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(274, 19)
        Me.SeparatorControl1.TabIndex = 42
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Invoice Date", True))
        Me.LabelControl1.Location = New System.Drawing.Point(7, 49)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(98, 19)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "LabelControl1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Business Name", True))
        Me.LabelControl11.Location = New System.Drawing.Point(7, 15)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(159, 25)
        Me.LabelControl11.TabIndex = 40
        Me.LabelControl11.Text = "LabelControl11"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Sale Invoice Item List"
        Me.GridControl2.DataSource = Me.SqlDataSource1
        Me.GridControl2.Location = New System.Drawing.Point(7, 113)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(265, 340)
        Me.GridControl2.TabIndex = 19
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression18.ColumnName = "Item Name"
        Table14.MetaSerializable = "250|30|125|512"
        Table14.Name = "Item"
        ColumnExpression18.Table = Table14
        Column11.Expression = ColumnExpression18
        ColumnExpression11.ColumnName = "HSN/SAC Detail"
        ColumnExpression11.Table = Table14
        Column39.Expression = ColumnExpression11
        ColumnExpression13.ColumnName = "Total Amt."
        Table13.MetaSerializable = "30|30|190|474"
        Table13.Name = "Sale Invoice Item List"
        ColumnExpression13.Table = Table13
        Column113.Expression = ColumnExpression13
        SelectQuery4.Columns.Add(Column11)
        SelectQuery4.Columns.Add(Column39)
        SelectQuery4.Columns.Add(Column113)
        SelectQuery4.FilterString = "[Sale Invoice Item List.Invoice Code] = ?Parameter1"
        SelectQuery4.GroupFilterString = ""
        SelectQuery4.MetaSerializable = "20|20|100|103"
        SelectQuery4.Name = "Sale Invoice Item List"
        QueryParameter4.Name = "Parameter1"
        QueryParameter4.Type = GetType(String)
        SelectQuery4.Parameters.Add(QueryParameter4)
        RelationColumnInfo11.NestedKeyColumn = "id"
        RelationColumnInfo11.ParentKeyColumn = "Item"
        Join10.KeyColumns.Add(RelationColumnInfo11)
        Join10.Nested = Table14
        Join10.Parent = Table13
        SelectQuery4.Relations.Add(Join10)
        SelectQuery4.Tables.Add(Table13)
        SelectQuery4.Tables.Add(Table14)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery4})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemName, Me.GridColumn1, Me.GridColumn2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowPreview = True
        Me.GridView2.PreviewFieldName = "HSN/SAC Detail"
        '
        'colItemName
        '
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC Detail"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "Total Amt."
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "Today Due"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "Yesterday Due"
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Nothing
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 179
        Me.NavBarControl1.OptionsNavPane.ShowGroupImageInHeader = True
        Me.NavBarControl1.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarControl1.Size = New System.Drawing.Size(179, 465)
        Me.NavBarControl1.TabIndex = 2
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "NavBarItem3"
        Me.NavBarItem3.Name = "NavBarItem3"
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
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "FileInternetFax.png")
        '
        'Sale_InvoiceWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "Sale_InvoiceWindow"
        Me.Size = New System.Drawing.Size(1115, 465)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents buttonImages As System.Windows.Forms.ImageList
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillingAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShippingAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrandTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents ColCounter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColUser_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CoUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSaleInvoice_BusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSaleman_Name As DevExpress.XtraGrid.Columns.GridColumn
End Class
