Partial Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table7 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join4 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo4 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join5 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo5 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim componentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmKotMain))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.BarManager3 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCurrentSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosingSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCurrentEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosingEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTodaySales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCashCounter = New DevExpress.XtraBars.BarButtonItem()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenu3 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbStauts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.Kot_EntryListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTable_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColKotNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaptain_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaiter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity_New = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColQuantity_Pending = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColProcess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColStart_Date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColEnd_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDetailKot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Order_TypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BehaviorManager2 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.BehaviorManager3 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.KotEntryDetailListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.KotEntryDetailListTableAdapter()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CmbStauts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kot_EntryListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.Order_TypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colStatus
        '
        Me.colStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colStatus.AppearanceCell.Options.UseFont = True
        Me.colStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colStatus.AppearanceHeader.Options.UseFont = True
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.AllowFocus = False
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 9
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(componentResourceManager.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(componentResourceManager.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Image = CType(componentResourceManager.GetObject("RepositoryItemButtonEdit2.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(componentResourceManager.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit3
        '
        Me.RepositoryItemButtonEdit3.AutoHeight = False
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
        SerializableAppearanceObject6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject6.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject6.Options.UseFont = True
        SerializableAppearanceObject6.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopCenter, CType(componentResourceManager.GetObject("RepositoryItemButtonEdit3.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, SerializableAppearanceObject4, SerializableAppearanceObject5, SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit3.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit3.Name = "RepositoryItemButtonEdit3"
        Me.RepositoryItemButtonEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Type"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'StyleController1
        '
        Me.StyleController1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StyleController1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.Appearance.Options.UseBackColor = True
        Me.StyleController1.Appearance.Options.UseFont = True
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.Gainsboro
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'BarManager3
        '
        Me.BarManager3.DockControls.Add(Me.barDockControlTop)
        Me.BarManager3.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager3.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager3.DockControls.Add(Me.barDockControlRight)
        Me.BarManager3.DockManager = Me.DockManager1
        Me.BarManager3.Form = Me
        Me.BarManager3.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnCurrentSms, Me.btnClosingSms, Me.btnCurrentEmail, Me.btnClosingEmail, Me.BarButtonItem5, Me.btnTodaySales, Me.btnCashCounter})
        Me.BarManager3.MaxItemId = 12
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager3
        Me.barDockControlTop.Size = New System.Drawing.Size(966, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Manager = Me.BarManager3
        Me.barDockControlBottom.Size = New System.Drawing.Size(966, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager3
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(966, 0)
        Me.barDockControlRight.Manager = Me.BarManager3
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager3
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "View Order"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Report"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Staff Manage"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Receipt"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnCurrentSms
        '
        Me.btnCurrentSms.Caption = "Currnet Blanace SMS"
        Me.btnCurrentSms.Id = 4
        Me.btnCurrentSms.Name = "btnCurrentSms"
        '
        'btnClosingSms
        '
        Me.btnClosingSms.Caption = "Colsing Balance SMS"
        Me.btnClosingSms.Id = 5
        Me.btnClosingSms.Name = "btnClosingSms"
        '
        'btnCurrentEmail
        '
        Me.btnCurrentEmail.Caption = "Currnet Blanace E-Mail"
        Me.btnCurrentEmail.Id = 7
        Me.btnCurrentEmail.Name = "btnCurrentEmail"
        '
        'btnClosingEmail
        '
        Me.btnClosingEmail.Caption = "Colsing Balance E-Mail"
        Me.btnClosingEmail.Id = 8
        Me.btnClosingEmail.Name = "btnClosingEmail"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Daily Cash Counter Report"
        Me.BarButtonItem5.Id = 9
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'btnTodaySales
        '
        Me.btnTodaySales.Caption = "Today Sales Rs."
        Me.btnTodaySales.Id = 10
        Me.btnTodaySales.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTodaySales.ItemAppearance.Normal.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnTodaySales.Name = "btnTodaySales"
        '
        'btnCashCounter
        '
        Me.btnCashCounter.Caption = "Cash Counter Rs."
        Me.btnCashCounter.Id = 11
        Me.btnCashCounter.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnCashCounter.Name = "btnCashCounter"
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Table1.MetaSerializable = "30|30|125|495"
        Table1.Name = "Kot_Entry"
        ColumnExpression1.ColumnName = "Invoice ID"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Table7.MetaSerializable = "40|530|125|229"
        Table7.Name = "Table_Master"
        ColumnExpression13.ColumnName = "Table_Name"
        ColumnExpression13.Table = Table7
        Column13.Expression = ColumnExpression13
        Table2.MetaSerializable = "180|600|125|115"
        Table2.Name = "Captain_Master"
        ColumnExpression2.ColumnName = "Captain_Name"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        Table3.MetaSerializable = "645|30|125|115"
        Table3.Name = "Waiter_Master"
        ColumnExpression3.ColumnName = "Waiter_Name"
        ColumnExpression3.Table = Table3
        Column3.Expression = ColumnExpression3
        Table4.MetaSerializable = "490|130|125|742"
        Table4.Name = "Item"
        ColumnExpression4.ColumnName = "Item Name"
        ColumnExpression4.Table = Table4
        Column4.Expression = ColumnExpression4
        Table5.MetaSerializable = "330|30|125|723"
        Table5.Name = "Kot_EntryList"
        ColumnExpression5.ColumnName = "Description"
        ColumnExpression5.Table = Table5
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Type"
        ColumnExpression6.Table = Table5
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "HSN/SAC"
        ColumnExpression7.Table = Table5
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Quantity"
        ColumnExpression8.Table = Table5
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Total Amt."
        ColumnExpression9.Table = Table5
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Status"
        ColumnExpression10.Table = Table5
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Remark"
        ColumnExpression11.Table = Table5
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Quantity_New"
        ColumnExpression12.Table = Table5
        Column12.Expression = ColumnExpression12
        ColumnExpression14.ColumnName = "id"
        ColumnExpression14.Table = Table5
        Column14.Expression = ColumnExpression14
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.FilterString = "[Kot_Entry.Company Code] = ?Parameter1 And [Kot_Entry.Status] = ?Parameter2"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.MetaSerializable = "20|20|100|258"
        SelectQuery1.Name = "Item"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter3.Name = "Parameter2"
        QueryParameter3.Type = GetType(String)
        QueryParameter3.ValueInfo = "''"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter3)
        RelationColumnInfo1.NestedKeyColumn = "Invoice Code"
        RelationColumnInfo1.ParentKeyColumn = "Invoice ID"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table5
        Join1.Parent = Table1
        Join1.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo2.NestedKeyColumn = "Table_ID"
        RelationColumnInfo2.ParentKeyColumn = "Table_ID"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table7
        Join2.Parent = Table1
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo3.NestedKeyColumn = "Captain_ID"
        RelationColumnInfo3.ParentKeyColumn = "Captain_ID"
        Join3.KeyColumns.Add(RelationColumnInfo3)
        Join3.Nested = Table2
        Join3.Parent = Table1
        Join3.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo4.NestedKeyColumn = "id"
        RelationColumnInfo4.ParentKeyColumn = "Item"
        Join4.KeyColumns.Add(RelationColumnInfo4)
        Join4.Nested = Table4
        Join4.Parent = Table5
        Join4.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo5.NestedKeyColumn = "Waiter_ID"
        RelationColumnInfo5.ParentKeyColumn = "Waiter_Id"
        Join5.KeyColumns.Add(RelationColumnInfo5)
        Join5.Nested = Table3
        Join5.Parent = Table1
        Join5.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Relations.Add(Join3)
        SelectQuery1.Relations.Add(Join4)
        SelectQuery1.Relations.Add(Join5)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table5)
        SelectQuery1.Tables.Add(Table7)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table4)
        SelectQuery1.Tables.Add(Table3)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource2.ResultSchemaSerializable = componentResourceManager.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Item"
        Me.BindingSource1.DataSource = Me.SqlDataSource2
        '
        'TagBindingSource
        '
        Me.TagBindingSource.DataMember = "Tag"
        Me.TagBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingEmail)})
        Me.PopupMenu2.Manager = Me.BarManager3
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'PopupMenu3
        '
        Me.PopupMenu3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTodaySales), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCashCounter)})
        Me.PopupMenu3.Manager = Me.BarManager3
        Me.PopupMenu3.Name = "PopupMenu3"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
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
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer1)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("79c99a21-cb01-4d82-9d77-e15906c00f8e")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(304, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(304, 726)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Location = New System.Drawing.Point(5, 38)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(295, 684)
        Me.ControlContainer1.TabIndex = 0
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseBorderColor = True
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton9.Location = New System.Drawing.Point(431, 6)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(161, 27)
        Me.SimpleButton9.TabIndex = 1
        Me.SimpleButton9.Text = "Kot Complate"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton11.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseBorderColor = True
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton11.Location = New System.Drawing.Point(716, 6)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(127, 27)
        Me.SimpleButton11.TabIndex = 4
        Me.SimpleButton11.Text = "Go to Management"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Controls.Add(Me.CmbStauts)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl3.Controls.Add(Me.SimpleButton11)
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(966, 40)
        Me.PanelControl3.TabIndex = 4
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton2.Image = My.Resources.Resources.NewInternetFax
        Me.SimpleButton2.Location = New System.Drawing.Point(251, 5)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(174, 27)
        Me.SimpleButton2.TabIndex = 21
        Me.SimpleButton2.Text = "Pending Item Report"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(7, 12)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(41, 15)
        Me.LabelControl19.TabIndex = 20
        Me.LabelControl19.Text = "Status"
        '
        'CmbStauts
        '
        Me.CmbStauts.EditValue = "Pending"
        Me.CmbStauts.Location = New System.Drawing.Point(54, 10)
        Me.CmbStauts.Name = "CmbStauts"
        Me.CmbStauts.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbStauts.Properties.Appearance.Options.UseFont = True
        Me.CmbStauts.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbStauts.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbStauts.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbStauts.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbStauts.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbStauts.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbStauts.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbStauts.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbStauts.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbStauts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbStauts.Properties.Items.AddRange(New Object() {"Pending", "Complate"})
        Me.CmbStauts.Size = New System.Drawing.Size(105, 20)
        Me.CmbStauts.TabIndex = 19
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(168, 6)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(77, 27)
        Me.SimpleButton1.TabIndex = 18
        Me.SimpleButton1.Text = "Search"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton20)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton10)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton7)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(849, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(115, 39)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.Appearance.Options.UseBorderColor = True
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Appearance.Options.UseForeColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton20.Image = CType(componentResourceManager.GetObject("SimpleButton20.Image"), System.Drawing.Image)
        Me.SimpleButton20.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(26, 27)
        Me.SimpleButton20.TabIndex = 16
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton10.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseBorderColor = True
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton10.Image = CType(componentResourceManager.GetObject("SimpleButton10.Image"), System.Drawing.Image)
        Me.SimpleButton10.Location = New System.Drawing.Point(35, 3)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(31, 27)
        Me.SimpleButton10.TabIndex = 3
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseBorderColor = True
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton7.Image = CType(componentResourceManager.GetObject("SimpleButton7.Image"), System.Drawing.Image)
        Me.SimpleButton7.Location = New System.Drawing.Point(72, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(37, 27)
        Me.SimpleButton7.TabIndex = 2
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager3
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(966, 603)
        Me.PanelControl1.TabIndex = 35
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.Kot_EntryListBindingSource
        Me.GridControl2.Location = New System.Drawing.Point(11, 5)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit5, Me.RepositoryItemComboBox2, Me.RepositoryItemButtonEdit4, Me.RepositoryItemComboBox1, Me.RepositoryItemButtonEdit6})
        Me.GridControl2.Size = New System.Drawing.Size(949, 548)
        Me.GridControl2.TabIndex = 30
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'Kot_EntryListBindingSource
        '
        Me.Kot_EntryListBindingSource.DataMember = "KotEntryDetailList"
        Me.Kot_EntryListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridView2
        '
        Me.GridView2.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.EvenRow.Options.UseFont = True
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView2.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView2.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView2.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.OddRow.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView2.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceID, Me.colTable_Name, Me.ColKotNo, Me.colCaptain_Name, Me.colWaiter_Name, Me.colItemName, Me.colDescription, Me.colType, Me.GridColumn1, Me.colQuantity, Me.colQuantity_New, Me.ColQuantity_Pending, Me.GridColumn2, Me.ColProcess, Me.colStatus, Me.colRemark, Me.ColStart_Date, Me.ColEnd_date, Me.GridColumn3, Me.colTotalAmt_, Me.colid, Me.ColDetailKot})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule10.Column = Me.colStatus
        GridFormatRule10.ColumnApplyTo = Me.colStatus
        GridFormatRule10.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "[Status] = 'Ready'"
        FormatConditionRuleExpression1.PredefinedName = "Green Bold Text"
        GridFormatRule10.Rule = FormatConditionRuleExpression1
        Me.GridView2.FormatRules.Add(GridFormatRule10)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView2.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColKotNo, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colInvoiceID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colInvoiceID
        '
        Me.colInvoiceID.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colInvoiceID.AppearanceCell.Options.UseFont = True
        Me.colInvoiceID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colInvoiceID.AppearanceHeader.Options.UseFont = True
        Me.colInvoiceID.Caption = "Kot No"
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        '
        'colTable_Name
        '
        Me.colTable_Name.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colTable_Name.AppearanceCell.Options.UseFont = True
        Me.colTable_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTable_Name.AppearanceHeader.Options.UseFont = True
        Me.colTable_Name.Caption = "Table"
        Me.colTable_Name.FieldName = "Table_Name"
        Me.colTable_Name.Name = "colTable_Name"
        Me.colTable_Name.OptionsColumn.AllowEdit = False
        Me.colTable_Name.OptionsColumn.AllowFocus = False
        '
        'ColKotNo
        '
        Me.ColKotNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColKotNo.AppearanceCell.Options.UseFont = True
        Me.ColKotNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColKotNo.AppearanceHeader.Options.UseFont = True
        Me.ColKotNo.Caption = "KotNo"
        Me.ColKotNo.FieldName = "KotNo"
        Me.ColKotNo.Name = "ColKotNo"
        Me.ColKotNo.Visible = True
        Me.ColKotNo.VisibleIndex = 13
        '
        'colCaptain_Name
        '
        Me.colCaptain_Name.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colCaptain_Name.AppearanceCell.Options.UseFont = True
        Me.colCaptain_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCaptain_Name.AppearanceHeader.Options.UseFont = True
        Me.colCaptain_Name.Caption = "Captain"
        Me.colCaptain_Name.FieldName = "UserName"
        Me.colCaptain_Name.Name = "colCaptain_Name"
        Me.colCaptain_Name.OptionsColumn.AllowEdit = False
        Me.colCaptain_Name.OptionsColumn.AllowFocus = False
        Me.colCaptain_Name.Visible = True
        Me.colCaptain_Name.VisibleIndex = 0
        '
        'colWaiter_Name
        '
        Me.colWaiter_Name.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colWaiter_Name.AppearanceCell.Options.UseFont = True
        Me.colWaiter_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWaiter_Name.AppearanceHeader.Options.UseFont = True
        Me.colWaiter_Name.Caption = "Waiter"
        Me.colWaiter_Name.FieldName = "Waiter_Name"
        Me.colWaiter_Name.Name = "colWaiter_Name"
        Me.colWaiter_Name.OptionsColumn.AllowEdit = False
        Me.colWaiter_Name.OptionsColumn.AllowFocus = False
        Me.colWaiter_Name.Visible = True
        Me.colWaiter_Name.VisibleIndex = 1
        '
        'colItemName
        '
        Me.colItemName.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colItemName.AppearanceCell.Options.UseFont = True
        Me.colItemName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItemName.AppearanceHeader.Options.UseFont = True
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.AllowFocus = False
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 2
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colDescription.AppearanceCell.Options.UseFont = True
        Me.colDescription.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDescription.AppearanceHeader.Options.UseFont = True
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        '
        'colType
        '
        Me.colType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colType.AppearanceCell.Options.UseFont = True
        Me.colType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colType.AppearanceHeader.Options.UseFont = True
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.OptionsColumn.AllowFocus = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colQuantity.AppearanceCell.Options.UseFont = True
        Me.colQuantity.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQuantity.AppearanceHeader.Options.UseFont = True
        Me.colQuantity.Caption = "Total Quantity"
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.OptionsColumn.AllowEdit = False
        Me.colQuantity.OptionsColumn.AllowFocus = False
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 4
        '
        'colQuantity_New
        '
        Me.colQuantity_New.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colQuantity_New.AppearanceCell.Options.UseFont = True
        Me.colQuantity_New.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQuantity_New.AppearanceHeader.Options.UseFont = True
        Me.colQuantity_New.Caption = "Quantity Ready"
        Me.colQuantity_New.FieldName = "Quantity_New"
        Me.colQuantity_New.Name = "colQuantity_New"
        Me.colQuantity_New.OptionsColumn.AllowEdit = False
        Me.colQuantity_New.OptionsColumn.AllowFocus = False
        Me.colQuantity_New.Visible = True
        Me.colQuantity_New.VisibleIndex = 5
        '
        'ColQuantity_Pending
        '
        Me.ColQuantity_Pending.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColQuantity_Pending.AppearanceCell.Options.UseFont = True
        Me.ColQuantity_Pending.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColQuantity_Pending.AppearanceHeader.Options.UseFont = True
        Me.ColQuantity_Pending.Caption = "Quantity Pending"
        Me.ColQuantity_Pending.FieldName = "Quantity_Pending"
        Me.ColQuantity_Pending.Name = "ColQuantity_Pending"
        Me.ColQuantity_Pending.OptionsColumn.AllowEdit = False
        Me.ColQuantity_Pending.OptionsColumn.AllowFocus = False
        Me.ColQuantity_Pending.Visible = True
        Me.ColQuantity_Pending.VisibleIndex = 6
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.Caption = "Add"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemButtonEdit5
        Me.GridColumn2.MaxWidth = 47
        Me.GridColumn2.MinWidth = 47
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 47
        '
        'RepositoryItemButtonEdit5
        '
        Me.RepositoryItemButtonEdit5.AutoHeight = False
        Me.RepositoryItemButtonEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.add1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject16, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit5.Name = "RepositoryItemButtonEdit5"
        Me.RepositoryItemButtonEdit5.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ColProcess
        '
        Me.ColProcess.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColProcess.AppearanceCell.Options.UseFont = True
        Me.ColProcess.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColProcess.AppearanceHeader.Options.UseFont = True
        Me.ColProcess.Caption = "Minus"
        Me.ColProcess.ColumnEdit = Me.RepositoryItemButtonEdit6
        Me.ColProcess.MaxWidth = 47
        Me.ColProcess.MinWidth = 47
        Me.ColProcess.Name = "ColProcess"
        Me.ColProcess.Visible = True
        Me.ColProcess.VisibleIndex = 8
        Me.ColProcess.Width = 47
        '
        'RepositoryItemButtonEdit6
        '
        Me.RepositoryItemButtonEdit6.AutoHeight = False
        Me.RepositoryItemButtonEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.minus_maths_button__1_, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit6.Name = "RepositoryItemButtonEdit6"
        Me.RepositoryItemButtonEdit6.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colRemark
        '
        Me.colRemark.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colRemark.AppearanceCell.Options.UseFont = True
        Me.colRemark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRemark.AppearanceHeader.Options.UseFont = True
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.OptionsColumn.AllowEdit = False
        Me.colRemark.OptionsColumn.AllowFocus = False
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 10
        '
        'ColStart_Date
        '
        Me.ColStart_Date.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColStart_Date.AppearanceCell.Options.UseFont = True
        Me.ColStart_Date.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColStart_Date.AppearanceHeader.Options.UseFont = True
        Me.ColStart_Date.Caption = "Start Date"
        Me.ColStart_Date.FieldName = "Start_Date"
        Me.ColStart_Date.Name = "ColStart_Date"
        Me.ColStart_Date.OptionsColumn.AllowEdit = False
        Me.ColStart_Date.OptionsColumn.AllowFocus = False
        Me.ColStart_Date.Visible = True
        Me.ColStart_Date.VisibleIndex = 11
        '
        'ColEnd_date
        '
        Me.ColEnd_date.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColEnd_date.AppearanceCell.Options.UseFont = True
        Me.ColEnd_date.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColEnd_date.AppearanceHeader.Options.UseFont = True
        Me.ColEnd_date.Caption = "End Date"
        Me.ColEnd_date.FieldName = "End_date"
        Me.ColEnd_date.Name = "ColEnd_date"
        Me.ColEnd_date.OptionsColumn.AllowEdit = False
        Me.ColEnd_date.OptionsColumn.AllowFocus = False
        Me.ColEnd_date.Visible = True
        Me.ColEnd_date.VisibleIndex = 12
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.Caption = "Type"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemButtonEdit4
        Me.GridColumn3.MaxWidth = 66
        Me.GridColumn3.MinWidth = 66
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 13
        Me.GridColumn3.Width = 66
        '
        'RepositoryItemButtonEdit4
        '
        Me.RepositoryItemButtonEdit4.AutoHeight = False
        Me.RepositoryItemButtonEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Complate", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject18, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit4.Name = "RepositoryItemButtonEdit4"
        Me.RepositoryItemButtonEdit4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colTotalAmt_.AppearanceCell.Options.UseFont = True
        Me.colTotalAmt_.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotalAmt_.AppearanceHeader.Options.UseFont = True
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.OptionsColumn.AllowFocus = False
        '
        'colid
        '
        Me.colid.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.colid.AppearanceCell.Options.UseFont = True
        Me.colid.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceHeader.Options.UseFont = True
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowEdit = False
        Me.colid.OptionsColumn.AllowFocus = False
        '
        'ColDetailKot
        '
        Me.ColDetailKot.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ColDetailKot.AppearanceCell.Options.UseFont = True
        Me.ColDetailKot.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ColDetailKot.AppearanceHeader.Options.UseFont = True
        Me.ColDetailKot.Caption = "Kot_No"
        Me.ColDetailKot.FieldName = "Kot_No"
        Me.ColDetailKot.Name = "ColDetailKot"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"Complate"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl2.Location = New System.Drawing.Point(10, 556)
        Me.SeparatorControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(944, 12)
        Me.SeparatorControl2.TabIndex = 29
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Location = New System.Drawing.Point(7, 569)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(952, 29)
        Me.PanelControl4.TabIndex = 25
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LabelControl20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseBorderColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LabelControl20.AppearanceHovered.Options.UseBackColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(4, 5)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(261, 20)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "Develop By : Brasatix Software System"
        '
        'Order_TypeBindingSource
        '
        Me.Order_TypeBindingSource.DataMember = "Order_Type"
        Me.Order_TypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'BehaviorManager2
        '
        '
        'BehaviorManager3
        '
        '
        'KotEntryDetailListTableAdapter
        '
        Me.KotEntryDetailListTableAdapter.ClearBeforeFill = True
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'FrmKotMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmKotMain"
        Me.Size = New System.Drawing.Size(966, 643)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.CmbStauts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kot_EntryListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.Order_TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
