Partial Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaptain_Main))
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim appearance As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim selectQuery4 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim allColumns4 As DevExpress.DataAccess.Sql.AllColumns = New DevExpress.DataAccess.Sql.AllColumns()
        Dim table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim queryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim queryParameter8 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.TileViewColumn38 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn68 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colItemName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colKot_No1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSellingPrice = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colImage = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.ColCreditDebit2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SaleInvoiceItemListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarManager3 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TileView4 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn37 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn39 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn40 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn41 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn42 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn43 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn44 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn45 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn46 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn47 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn48 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn49 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn50 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn51 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn52 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn53 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn54 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn55 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn56 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn57 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn58 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn59 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn60 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn61 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn62 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn63 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn64 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn65 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn66 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn67 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn69 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn70 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn71 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn72 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colType1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colIGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCESS1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colLowStockAlert = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGetOrderOnAlert = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPurchasePrice = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colMeasure = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colExpireDate = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSendSMSOnLowStock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSellIncludeTax = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPurchaseIncludeTax = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colProductType = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colBrand = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colTag = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colVariantType = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colVariantName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colFindKey = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colHilightTag = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colRateEditable = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colAskWeight = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colWeight = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ItemGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.SeparatorControl15 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PictureEdit4 = New DevExpress.XtraEditors.PictureEdit()
        Me.GridLookUpEdit1 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.CmbLayout = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkKotPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCounter = New DevExpress.XtraEditors.LabelControl()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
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
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenu3 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Master_CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VariantTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParkBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Park_ListBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sale_Invoice_Item_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.ItemTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.Sale_InvoiceTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter()
        Me.BrandTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BrandTableAdapter()
        Me.Product_TypeTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Product_TypeTableAdapter()
        Me.TagTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.TagTableAdapter()
        Me.Variant_TypeTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Variant_TypeTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ParkTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ParkTableAdapter()
        Me.Park_ListTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Park_ListTableAdapter()
        Me.Item_GroupTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Item_GroupTableAdapter()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKotNo = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource4 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TileView3 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColKot_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESSAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSalesMan = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.perdiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPlus = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnMinus = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColRemarkbtn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepbtnRemark = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.stablerate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colweightfrommachine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSTDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTRate_New = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colposweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmesure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB2cTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaving = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colwithoutGSTTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSalesman_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColParkId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lbltype = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTableName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCaptain = New DevExpress.XtraEditors.LabelControl()
        Me.ChkQuickCust = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.RadiIsPaid = New DevExpress.XtraEditors.RadioGroup()
        Me.Captain_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Waiter_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_TypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesMan_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Master_CategoryTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter()
        Me.BehaviorManager2 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.BehaviorManager3 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.SalesMan_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter()
        Me.Table_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Table_MasterTableAdapter()
        Me.Order_TypeTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Order_TypeTableAdapter()
        Me.Captain_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Captain_MasterTableAdapter()
        Me.Waiter_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Waiter_MasterTableAdapter()
        Me.DatasetExtra = New LanroVel.DatasetExtra()
        Me.DatasetExtraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkKotPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSalesMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepbtnRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkQuickCust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.RadiIsPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Captain_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Waiter_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_TypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasetExtraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TileViewColumn38
        '
        Me.TileViewColumn38.FieldName = "Item Name"
        Me.TileViewColumn38.Name = "TileViewColumn38"
        Me.TileViewColumn38.OptionsColumn.AllowEdit = False
        Me.TileViewColumn38.OptionsColumn.ReadOnly = True
        Me.TileViewColumn38.Visible = True
        Me.TileViewColumn38.VisibleIndex = 2
        '
        'TileViewColumn68
        '
        Me.TileViewColumn68.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.TileViewColumn68.FieldName = "Image"
        Me.TileViewColumn68.MinWidth = 10
        Me.TileViewColumn68.Name = "TileViewColumn68"
        Me.TileViewColumn68.Visible = True
        Me.TileViewColumn68.VisibleIndex = 1
        Me.TileViewColumn68.Width = 1
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'colItemName
        '
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.ReadOnly = True
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 2
        '
        'colGroupName
        '
        Me.colGroupName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colGroupName.AppearanceCell.Options.UseFont = True
        Me.colGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.FieldName = "Group Name"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colKot_No1
        '
        Me.colKot_No1.FieldName = "Kot_No"
        Me.colKot_No1.Name = "colKot_No1"
        Me.colKot_No1.Visible = True
        Me.colKot_No1.VisibleIndex = 0
        '
        'colSellingPrice
        '
        Me.colSellingPrice.FieldName = "Selling Price"
        Me.colSellingPrice.Name = "colSellingPrice"
        Me.colSellingPrice.Visible = True
        Me.colSellingPrice.VisibleIndex = 14
        '
        'colImage
        '
        Me.colImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colImage.FieldName = "Image"
        Me.colImage.MinWidth = 10
        Me.colImage.Name = "colImage"
        Me.colImage.Visible = True
        Me.colImage.VisibleIndex = 1
        Me.colImage.Width = 1
        '
        'ColCreditDebit2
        '
        Me.ColCreditDebit2.Caption = "CreditDebit"
        Me.ColCreditDebit2.FieldName = "CreditDebit"
        Me.ColCreditDebit2.Name = "ColCreditDebit2"
        Me.ColCreditDebit2.Visible = True
        Me.ColCreditDebit2.VisibleIndex = 36
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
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
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit3
        '
        Me.RepositoryItemButtonEdit3.AutoHeight = False
        SerializableAppearanceObject5.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject5.Options.UseFont = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        SerializableAppearanceObject6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject6.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject6.Options.UseFont = True
        SerializableAppearanceObject6.Options.UseForeColor = True
        appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        appearance.ForeColor = System.Drawing.Color.Teal
        appearance.Options.UseFont = True
        appearance.Options.UseForeColor = True
        SerializableAppearanceObject7.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject7.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject7.Options.UseFont = True
        SerializableAppearanceObject7.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopCenter, CType(resources.GetObject("RepositoryItemButtonEdit3.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, appearance, SerializableAppearanceObject7, "", Nothing, Nothing, True)})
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
        'SaleInvoiceItemListBindingSource
        '
        Me.SaleInvoiceItemListBindingSource.DataMember = "Sale Invoice Item List"
        Me.SaleInvoiceItemListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1475, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Manager = Me.BarManager3
        Me.barDockControlBottom.Size = New System.Drawing.Size(1475, 0)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1475, 0)
        Me.barDockControlRight.Manager = Me.BarManager3
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager3
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'DockPanel2
        '
        Me.DockPanel2.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.Options.UseBackColor = True
        Me.DockPanel2.Appearance.Options.UseBorderColor = True
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel2.ID = New System.Guid("491b65ea-752f-4bb4-bea0-c78f5a4d0111")
        Me.DockPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.Default
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(750, 200)
        Me.DockPanel2.Size = New System.Drawing.Size(750, 643)
        Me.DockPanel2.Text = "Search"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl12)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(742, 616)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.PanelControl15)
        Me.PanelControl12.Controls.Add(Me.PanelControl17)
        Me.PanelControl12.Controls.Add(Me.PanelControl13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(742, 616)
        Me.PanelControl12.TabIndex = 22
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.GridControl7)
        Me.PanelControl15.Controls.Add(Me.GridControl1)
        Me.PanelControl15.Controls.Add(Me.GridControl5)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 47)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(738, 489)
        Me.PanelControl15.TabIndex = 1
        '
        'GridControl7
        '
        Me.GridControl7.DataMember = "Item"
        Me.GridControl7.DataSource = Me.SqlDataSource2
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Location = New System.Drawing.Point(153, 2)
        Me.GridControl7.MainView = Me.TileView4
        Me.GridControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl7.Size = New System.Drawing.Size(583, 485)
        Me.GridControl7.TabIndex = 12
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView4})
        Me.GridControl7.Visible = False
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        table4.MetaSerializable = "30|30|125|742"
        table4.Name = "Item"
        allColumns4.Table = table4
        selectQuery4.Columns.Add(allColumns4)
        selectQuery4.FilterString = "[Item.Company Code] = ?Parameter1 And [Item.Status] = ?Parameter2"
        selectQuery4.GroupFilterString = ""
        selectQuery4.Name = "Item"
        queryParameter7.Name = "Parameter1"
        queryParameter7.Type = GetType(Integer)
        queryParameter7.ValueInfo = "0"
        queryParameter8.Name = "Parameter2"
        queryParameter8.Type = GetType(Boolean)
        queryParameter8.ValueInfo = "False"
        selectQuery4.Parameters.Add(queryParameter7)
        selectQuery4.Parameters.Add(queryParameter8)
        selectQuery4.Tables.Add(table4)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery4})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'TileView4
        '
        Me.TileView4.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView4.Appearance.EmptySpace.Options.UseBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
