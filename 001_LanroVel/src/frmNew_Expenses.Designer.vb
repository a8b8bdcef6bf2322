Partial Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew_Expenses))
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table7 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table8 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim SelectQuery5 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim StubGlyphOptions2 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table9 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim StubGlyphOptions3 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim StubGlyphOptions4 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LblPayment = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.TblExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatasetExtra = New LanroVel.DatasetExtra()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.RemarkTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AllPurchasesGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusiness_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CategoryGridLookUpEdit = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource4 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCategoryName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridLookUpEdit1 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBusinessName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.NotesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.AmountSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImageComboBoxEdit1 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAllPurchases = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategory = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNotes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRemark = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TblExpensesTableAdapter = New LanroVel.DatasetExtraTableAdapters.tblExpensesTableAdapter()
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemarkTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllPurchasesGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAllPurchases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.LblPayment)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DropDownButton1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl1.Controls.Add(Me.DateDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RemarkTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AllPurchasesGridLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CategoryGridLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.NotesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AmountSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImageComboBoxEdit1)
        Me.DataLayoutControl1.DataSource = Me.TblExpensesBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(364, 328)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'LblPayment
        '
        Me.LblPayment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblPayment.Appearance.Options.UseFont = True
        Me.LblPayment.Location = New System.Drawing.Point(114, 275)
        Me.LblPayment.Name = "LblPayment"
        Me.LblPayment.Size = New System.Drawing.Size(28, 16)
        Me.LblPayment.StyleController = Me.DataLayoutControl1
        Me.LblPayment.TabIndex = 41
        Me.LblPayment.Text = "0.00"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(114, 12)
        Me.TextEdit1.MenuManager = Me.BarManager1
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(221, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 39
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(364, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 328)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(364, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 328)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(364, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 328)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Un Billed"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "With GST"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Without GST"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.Image = My.Resources.Resources.save__1_
        Me.DropDownButton1.Location = New System.Drawing.Point(263, 295)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(72, 23)
        Me.DropDownButton1.StyleController = Me.DataLayoutControl1
        Me.DropDownButton1.TabIndex = 30
        Me.DropDownButton1.Text = "Save"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Adjust Credit/Debit", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(207, 239)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Add Debit Also"
        Me.CheckEdit1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit1.Size = New System.Drawing.Size(116, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 10
        '
        'TblExpensesBindingSource
        '
        Me.TblExpensesBindingSource.DataMember = "tblExpenses"
        Me.TblExpensesBindingSource.DataSource = Me.DatasetExtra
        '
        'DatasetExtra
        '
        Me.DatasetExtra.DataSetName = "DatasetExtra"
        Me.DatasetExtra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Image = My.Resources.Resources.Rupee_32px
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(12, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 36)
        Me.LabelControl1.StyleController = Me.DataLayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "Expenses"
        '
        'DateDateEdit
        '
        Me.DateDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Date", True))
        Me.DateDateEdit.EditValue = Nothing
        Me.DateDateEdit.Location = New System.Drawing.Point(126, 119)
        Me.DateDateEdit.Name = "DateDateEdit"
        Me.DateDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateDateEdit.Properties.Appearance.Options.UseFont = True
        Me.DateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Properties.ContextImage = CType(resources.GetObject("DateDateEdit.Properties.ContextImage"), System.Drawing.Image)
        Me.DateDateEdit.Size = New System.Drawing.Size(197, 20)
        Me.DateDateEdit.StyleController = Me.DataLayoutControl1
        Me.DateDateEdit.TabIndex = 5
        '
        'RemarkTextEdit
        '
        Me.RemarkTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Remark", True))
        Me.RemarkTextEdit.Location = New System.Drawing.Point(126, 119)
        Me.RemarkTextEdit.Name = "RemarkTextEdit"
        Me.RemarkTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RemarkTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RemarkTextEdit.Size = New System.Drawing.Size(197, 20)
        Me.RemarkTextEdit.StyleController = Me.DataLayoutControl1
        Me.RemarkTextEdit.TabIndex = 15
        '
        'AllPurchasesGridLookUpEdit
        '
        Me.AllPurchasesGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "InvoiceID", True))
        Me.AllPurchasesGridLookUpEdit.Location = New System.Drawing.Point(126, 143)
        Me.AllPurchasesGridLookUpEdit.Name = "AllPurchasesGridLookUpEdit"
        Me.AllPurchasesGridLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AllPurchasesGridLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.AllPurchasesGridLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AllPurchasesGridLookUpEdit.Properties.DataSource = Me.BindingSource1
        Me.AllPurchasesGridLookUpEdit.Properties.DisplayMember = "Invoice ID"
        Me.AllPurchasesGridLookUpEdit.Properties.NullText = ""
        Me.AllPurchasesGridLookUpEdit.Properties.NullValuePrompt = "Select purchase Invoice"
        Me.AllPurchasesGridLookUpEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.AllPurchasesGridLookUpEdit.Properties.ValueMember = "id"
        Me.AllPurchasesGridLookUpEdit.Properties.View = Me.GridLookUpEdit1View
        Me.AllPurchasesGridLookUpEdit.Size = New System.Drawing.Size(197, 20)
        Me.AllPurchasesGridLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.AllPurchasesGridLookUpEdit.TabIndex = 31
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Purchase Invoice"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression16.ColumnName = "Invoice Date"
        Table7.MetaSerializable = "30|30|125|455"
        Table7.Name = "Purchase Invoice"
        ColumnExpression16.Table = Table7
        Column6.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "Business Name"
        Table8.MetaSerializable = "185|30|125|379"
        Table8.Name = "Business"
        ColumnExpression17.Table = Table8
        Column7.Expression = ColumnExpression17
        ColumnExpression15.ColumnName = "Invoice ID"
        ColumnExpression15.Table = Table7
        Column5.Expression = ColumnExpression15
        ColumnExpression22.ColumnName = "Grand Total"
        ColumnExpression22.Table = Table7
        Column28.Expression = ColumnExpression22
        ColumnExpression20.ColumnName = "Mobile"
        ColumnExpression20.Table = Table8
        Column11.Expression = ColumnExpression20
        ColumnExpression19.ColumnName = "id"
        ColumnExpression19.Table = Table7
        Column9.Expression = ColumnExpression19
        ColumnExpression18.ColumnName = "Vendor Name"
        ColumnExpression18.Table = Table7
        Column10.Expression = ColumnExpression18
        Column8.Alias = "Business_id"
        ColumnExpression21.ColumnName = "id"
        ColumnExpression21.Table = Table8
        Column8.Expression = ColumnExpression21
        SelectQuery2.Columns.Add(Column6)
        SelectQuery2.Columns.Add(Column7)
        SelectQuery2.Columns.Add(Column5)
        SelectQuery2.Columns.Add(Column28)
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column9)
        SelectQuery2.Columns.Add(Column10)
        SelectQuery2.Columns.Add(Column8)
        SelectQuery2.FilterString = "[Purchase Invoice.Company Code] = ?Parameter1"
        SelectQuery2.GroupFilterString = ""
        SelectQuery2.Name = "Purchase Invoice"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery2.Parameters.Add(QueryParameter1)
        RelationColumnInfo3.NestedKeyColumn = "id"
        RelationColumnInfo3.ParentKeyColumn = "Vendor Name"
        Join3.KeyColumns.Add(RelationColumnInfo3)
        Join3.Nested = Table8
        Join3.Parent = Table7
        SelectQuery2.Relations.Add(Join3)
        SelectQuery2.Tables.Add(Table7)
        SelectQuery2.Tables.Add(Table8)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceID, Me.colBusinessName, Me.colMobile, Me.colInvoiceDate, Me.colGrandTotal, Me.colVendorName, Me.colid1, Me.colBusiness_id})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 0
        '
        'colBusinessName
        '
        Me.BehaviorManager1.SetBehaviors(Me.colBusinessName, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions1, New System.Drawing.Size(16, 16))})
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 1
        '
        'colMobile
        '
        Me.colMobile.FieldName = "Mobile"
        Me.colMobile.Name = "colMobile"
        Me.colMobile.Visible = True
        Me.colMobile.VisibleIndex = 2
        '
        'colInvoiceDate
        '
        Me.colInvoiceDate.FieldName = "Invoice Date"
        Me.colInvoiceDate.Name = "colInvoiceDate"
        Me.colInvoiceDate.Visible = True
        Me.colInvoiceDate.VisibleIndex = 3
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 4
        '
        'colVendorName
        '
        Me.colVendorName.FieldName = "Vendor Name"
        Me.colVendorName.Name = "colVendorName"
        '
        'colid1
        '
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        '
        'colBusiness_id
        '
        Me.colBusiness_id.FieldName = "Business_id"
        Me.colBusiness_id.Name = "colBusiness_id"
        '
        'CategoryGridLookUpEdit
        '
        Me.CategoryGridLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Category", True))
        Me.CategoryGridLookUpEdit.Location = New System.Drawing.Point(126, 167)
        Me.CategoryGridLookUpEdit.Name = "CategoryGridLookUpEdit"
        Me.CategoryGridLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CategoryGridLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.CategoryGridLookUpEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CategoryGridLookUpEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CategoryGridLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CategoryGridLookUpEdit.Properties.DataSource = Me.BindingSource4
        Me.CategoryGridLookUpEdit.Properties.DisplayMember = "SubCategory"
        Me.CategoryGridLookUpEdit.Properties.NullText = ""
        Me.CategoryGridLookUpEdit.Properties.ValueMember = "id"
        Me.CategoryGridLookUpEdit.Properties.View = Me.GridView1
        Me.CategoryGridLookUpEdit.Size = New System.Drawing.Size(197, 20)
        Me.CategoryGridLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.CategoryGridLookUpEdit.TabIndex = 32
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "tblExpensesCategoryxoxo"
        Me.BindingSource4.DataSource = Me.SqlDataSource4
        '
        'SqlDataSource4
        '
        Me.SqlDataSource4.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource4.Name = "SqlDataSource4"
        ColumnExpression9.ColumnName = "id"
        Table1.MetaSerializable = "30|30|180|132"
        Table1.Name = "tblExpensesCategoryxoxo"
        ColumnExpression9.Table = Table1
        Column17.Expression = ColumnExpression9
        ColumnExpression7.ColumnName = "CategoryName"
        ColumnExpression7.Table = Table1
        Column13.Expression = ColumnExpression7
        ColumnExpression1.ColumnName = "SubCategory"
        ColumnExpression1.Table = Table1
        Column14.Expression = ColumnExpression1
        SelectQuery5.Columns.Add(Column17)
        SelectQuery5.Columns.Add(Column13)
        SelectQuery5.Columns.Add(Column14)
        SelectQuery5.FilterString = "[tblExpensesCategoryxoxo.Company Code] = ?Parameter1"
        SelectQuery5.GroupFilterString = ""
        SelectQuery5.Name = "tblExpensesCategoryxoxo"
        QueryParameter3.Name = "Parameter1"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "0"
        SelectQuery5.Parameters.Add(QueryParameter3)
        SelectQuery5.Tables.Add(Table1)
        Me.SqlDataSource4.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery5})
        Me.SqlDataSource4.ResultSchemaSerializable = resources.GetString("SqlDataSource4.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCategoryName, Me.colSubCategory})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCategoryName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCategoryName
        '
        Me.colCategoryName.FieldName = "CategoryName"
        Me.colCategoryName.Name = "colCategoryName"
        Me.colCategoryName.Visible = True
        Me.colCategoryName.VisibleIndex = 0
        '
        'colSubCategory
        '
        Me.BehaviorManager1.SetBehaviors(Me.colSubCategory, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions2, New System.Drawing.Size(16, 16))})
        Me.colSubCategory.FieldName = "SubCategory"
        Me.colSubCategory.Name = "colSubCategory"
        Me.colSubCategory.Visible = True
        Me.colSubCategory.VisibleIndex = 0
        '
        'GridLookUpEdit1
        '
        Me.GridLookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Business/Customer", True))
        Me.GridLookUpEdit1.Location = New System.Drawing.Point(126, 191)
        Me.GridLookUpEdit1.Name = "GridLookUpEdit1"
        Me.GridLookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridLookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GridLookUpEdit1.Properties.DataSource = Me.BindingSource2
        Me.GridLookUpEdit1.Properties.DisplayMember = "Business Name"
        Me.GridLookUpEdit1.Properties.NullText = ""
        Me.GridLookUpEdit1.Properties.ValueMember = "id"
        Me.GridLookUpEdit1.Properties.View = Me.GridView2
        Me.GridLookUpEdit1.Size = New System.Drawing.Size(197, 20)
        Me.GridLookUpEdit1.StyleController = Me.DataLayoutControl1
        Me.GridLookUpEdit1.TabIndex = 33
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Business"
        Me.BindingSource2.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        ColumnExpression12.ColumnName = "Business Name"
        Table9.MetaSerializable = "30|30|125|379"
        Table9.Name = "Business"
        ColumnExpression12.Table = Table9
        Column3.Expression = ColumnExpression12
        ColumnExpression23.ColumnName = "User Name"
        ColumnExpression23.Table = Table9
        Column4.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "Group"
        ColumnExpression24.Table = Table9
        Column1.Expression = ColumnExpression24
        ColumnExpression4.ColumnName = "id"
        ColumnExpression4.Table = Table9
        Column2.Expression = ColumnExpression4
        SelectQuery3.Columns.Add(Column3)
        SelectQuery3.Columns.Add(Column4)
        SelectQuery3.Columns.Add(Column1)
        SelectQuery3.Columns.Add(Column2)
        SelectQuery3.FilterString = "[Business.Company Code] = ?Parameter1"
        SelectQuery3.GroupFilterString = ""
        SelectQuery3.Name = "Business"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        SelectQuery3.Parameters.Add(QueryParameter2)
        SelectQuery3.Tables.Add(Table9)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBusinessName1, Me.colGroup, Me.colid, Me.colUserName})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroup, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colBusinessName1
        '
        Me.BehaviorManager1.SetBehaviors(Me.colBusinessName1, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions3, New System.Drawing.Size(16, 16))})
        Me.colBusinessName1.FieldName = "Business Name"
        Me.colBusinessName1.Name = "colBusinessName1"
        Me.colBusinessName1.Visible = True
        Me.colBusinessName1.VisibleIndex = 0
        '
        'colGroup
        '
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 1
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colUserName
        '
        Me.colUserName.FieldName = "User Name"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 1
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "My Bank", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(126, 119)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Bank Name", "Bank Name", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.BindingSource3
        Me.LookUpEdit1.Properties.DisplayMember = "Bank Name"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(197, 20)
        Me.LookUpEdit1.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit1.TabIndex = 35
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Banks"
        Me.BindingSource3.DataSource = Me.SqlDataSource3
        '
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        ColumnExpression13.ColumnName = "id"
        Table6.MetaSerializable = "30|30|125|132"
        Table6.Name = "Banks"
        ColumnExpression13.Table = Table6
        Column12.Expression = ColumnExpression13
        ColumnExpression25.ColumnName = "Bank Name"
        ColumnExpression25.Table = Table6
        Column23.Expression = ColumnExpression25
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column23)
        SelectQuery1.FilterString = "[Banks.Company Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.Name = "Banks"
        QueryParameter4.Name = "Parameter1"
        QueryParameter4.Type = GetType(Integer)
        QueryParameter4.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter4)
        SelectQuery1.Tables.Add(Table6)
        Me.SqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource3.ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iU3FsRGF0YVNvdXJjZTMiPjxWaWV3IE5hbWU9IkJhbmtzIj48RmllbGQgTmFtZT0iaWQiIFR5cGU9IkludDMyIiAvPjxGaWVsZCBOYW1lPSJCYW5rIE5hbWUiIFR5cGU9IlN0cmluZyIgLz48L1ZpZXc+PC9EYXRhU2V0Pg=="
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Customer Bank", True))
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(126, 143)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(197, 20)
        Me.ComboBoxEdit2.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit2.TabIndex = 36
        '
        'NotesMemoEdit
        '
        Me.NotesMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Notes", True))
        Me.NotesMemoEdit.Location = New System.Drawing.Point(126, 143)
        Me.NotesMemoEdit.Name = "NotesMemoEdit"
        Me.NotesMemoEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NotesMemoEdit.Properties.Appearance.Options.UseFont = True
        Me.NotesMemoEdit.Size = New System.Drawing.Size(197, 116)
        Me.NotesMemoEdit.StyleController = Me.DataLayoutControl1
        Me.NotesMemoEdit.TabIndex = 37
        '
        'AmountSpinEdit
        '
        Me.AmountSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Amount", True))
        Me.AmountSpinEdit.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AmountSpinEdit.Location = New System.Drawing.Point(126, 239)
        Me.AmountSpinEdit.Name = "AmountSpinEdit"
        Me.AmountSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AmountSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.AmountSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AmountSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AmountSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AmountSpinEdit.Properties.ContextImage = CType(resources.GetObject("AmountSpinEdit.Properties.ContextImage"), System.Drawing.Image)
        Me.AmountSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.AmountSpinEdit.Properties.Mask.EditMask = "F"
        Me.AmountSpinEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.AmountSpinEdit.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.AmountSpinEdit.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AmountSpinEdit.Size = New System.Drawing.Size(77, 20)
        Me.AmountSpinEdit.StyleController = Me.DataLayoutControl1
        Me.AmountSpinEdit.TabIndex = 38
        '
        'ImageComboBoxEdit1
        '
        Me.BehaviorManager1.SetBehaviors(Me.ImageComboBoxEdit1, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraEditors.Behaviors.StubGlyphBehaviorSourceForImageComboBox), StubGlyphOptions4, New System.Drawing.Size(16, 16))})
        Me.ImageComboBoxEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblExpensesBindingSource, "Payment Method", True))
        Me.ImageComboBoxEdit1.Location = New System.Drawing.Point(126, 215)
        Me.ImageComboBoxEdit1.MenuManager = Me.BarManager1
        Me.ImageComboBoxEdit1.Name = "ImageComboBoxEdit1"
        Me.ImageComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ImageComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ImageComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImageComboBoxEdit1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cash", "Cash", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cheque", "Cheque", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Wallet", "Wallet", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online Payment", "Online Payment", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("RTGS", "RTGS", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("NEFT", "NEFT", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("IMPS", "IMPS", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Other", "Other", -1)})
        Me.ImageComboBoxEdit1.Size = New System.Drawing.Size(197, 20)
        Me.ImageComboBoxEdit1.StyleController = Me.DataLayoutControl1
        Me.ImageComboBoxEdit1.TabIndex = 40
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(347, 330)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.EmptySpaceItem1, Me.LayoutControlItem6, Me.TabbedControlGroup1, Me.LayoutControlItem7, Me.lblPay})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(327, 310)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.LabelControl1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(327, 48)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 283)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(251, 27)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.DropDownButton1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(251, 283)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(76, 27)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 72)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup4
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(327, 191)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup3, Me.LayoutControlGroup5})
        Me.TabbedControlGroup1.Text = "Extra"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup4.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup4.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup4.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForDate, Me.ItemForAllPurchases, Me.ItemForCategory, Me.LayoutControlItem1, Me.ItemForAmount, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(303, 144)
        Me.LayoutControlGroup4.Text = "General"
        '
        'ItemForDate
        '
        Me.ItemForDate.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDate.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDate.Control = Me.DateDateEdit
        Me.ItemForDate.Location = New System.Drawing.Point(0, 0)
        Me.ItemForDate.Name = "ItemForDate"
        Me.ItemForDate.Size = New System.Drawing.Size(303, 24)
        Me.ItemForDate.Text = "Date"
        Me.ItemForDate.TextSize = New System.Drawing.Size(99, 14)
        '
        'ItemForAllPurchases
        '
        Me.ItemForAllPurchases.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAllPurchases.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAllPurchases.Control = Me.AllPurchasesGridLookUpEdit
        Me.ItemForAllPurchases.Location = New System.Drawing.Point(0, 24)
        Me.ItemForAllPurchases.Name = "ItemForAllPurchases"
        Me.ItemForAllPurchases.Size = New System.Drawing.Size(303, 24)
        Me.ItemForAllPurchases.Text = "Invoice ID"
        Me.ItemForAllPurchases.TextSize = New System.Drawing.Size(99, 14)
        Me.ItemForAllPurchases.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'ItemForCategory
        '
        Me.ItemForCategory.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCategory.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCategory.Control = Me.CategoryGridLookUpEdit
        Me.ItemForCategory.Location = New System.Drawing.Point(0, 48)
        Me.ItemForCategory.Name = "ItemForCategory"
        Me.ItemForCategory.Size = New System.Drawing.Size(303, 24)
        Me.ItemForCategory.Text = "Category"
        Me.ItemForCategory.TextSize = New System.Drawing.Size(99, 14)
        Me.ItemForCategory.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.GridLookUpEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem1.Name = "ItemForBusiness/Customer"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(303, 24)
        Me.LayoutControlItem1.Text = "Business"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(99, 14)
        Me.LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'ItemForAmount
        '
        Me.ItemForAmount.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAmount.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAmount.Control = Me.AmountSpinEdit
        Me.ItemForAmount.Location = New System.Drawing.Point(0, 120)
        Me.ItemForAmount.Name = "ItemForAmount"
        Me.ItemForAmount.Size = New System.Drawing.Size(183, 24)
        Me.ItemForAmount.Text = "Amount"
        Me.ItemForAmount.TextSize = New System.Drawing.Size(99, 14)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CheckEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(183, 120)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(120, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.ImageComboBoxEdit1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem3.Name = "ItemForPayment Method"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(303, 24)
        Me.LayoutControlItem3.Text = "Payment Method"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(99, 14)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup3.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup3.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(303, 144)
        Me.LayoutControlGroup3.Text = "Banking"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.LookUpEdit1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(303, 24)
        Me.LayoutControlItem4.Text = "My Bank"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(99, 14)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.ComboBoxEdit2
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(303, 120)
        Me.LayoutControlItem5.Text = "Customer Bank"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(99, 14)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup5.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup5.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForNotes, Me.ItemForRemark})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(303, 144)
        Me.LayoutControlGroup5.Text = "Extra"
        '
        'ItemForNotes
        '
        Me.ItemForNotes.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForNotes.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForNotes.AppearanceItemCaption.Options.UseTextOptions = True
        Me.ItemForNotes.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.ItemForNotes.Control = Me.NotesMemoEdit
        Me.ItemForNotes.Location = New System.Drawing.Point(0, 24)
        Me.ItemForNotes.Name = "ItemForNotes"
        Me.ItemForNotes.Size = New System.Drawing.Size(303, 120)
        Me.ItemForNotes.Text = "Notes"
        Me.ItemForNotes.TextSize = New System.Drawing.Size(99, 14)
        '
        'ItemForRemark
        '
        Me.ItemForRemark.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForRemark.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForRemark.Control = Me.RemarkTextEdit
        Me.ItemForRemark.Location = New System.Drawing.Point(0, 0)
        Me.ItemForRemark.Name = "ItemForRemark"
        Me.ItemForRemark.Size = New System.Drawing.Size(303, 24)
        Me.ItemForRemark.Text = "Remark"
        Me.ItemForRemark.TextSize = New System.Drawing.Size(99, 14)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.TextEdit1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem7.Text = "UserName"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(99, 14)
        Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lblPay
        '
        Me.lblPay.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPay.AppearanceItemCaption.Options.UseFont = True
        Me.lblPay.Control = Me.LblPayment
        Me.lblPay.Location = New System.Drawing.Point(0, 263)
        Me.lblPay.Name = "lblPay"
        Me.lblPay.Size = New System.Drawing.Size(327, 20)
        Me.lblPay.Text = "Ledger Balance"
        Me.lblPay.TextSize = New System.Drawing.Size(99, 16)
        Me.lblPay.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'TblExpensesTableAdapter
        '
        Me.TblExpensesTableAdapter.ClearBeforeFill = True
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'frmNew_Expenses
        '
        Me.AcceptButton = Me.DropDownButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 328)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmNew_Expenses"
        Me.Text = " New Expenses"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemarkTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllPurchasesGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryGridLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAllPurchases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
