Option Strict Off
Option Explicit On

Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("State")) Is Nothing) Then
                MyBase.Tables.Add(New StateDataTable(ds.Tables("State")))
            End If
            If (Not (ds.Tables("Business")) Is Nothing) Then
                MyBase.Tables.Add(New BusinessDataTable(ds.Tables("Business")))
            End If
            If (Not (ds.Tables("Sale Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_InvoiceDataTable(ds.Tables("Sale Invoice")))
            End If
            If (Not (ds.Tables("HSN")) Is Nothing) Then
                MyBase.Tables.Add(New HSNDataTable(ds.Tables("HSN")))
            End If
            If (Not (ds.Tables("Item")) Is Nothing) Then
                MyBase.Tables.Add(New ItemDataTable(ds.Tables("Item")))
            End If
            If (Not (ds.Tables("Sale Invoice Item List")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_Item_ListDataTable(ds.Tables("Sale Invoice Item List")))
            End If
            If (Not (ds.Tables("Purchase Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_InvoiceDataTable(ds.Tables("Purchase Invoice")))
            End If
            If (Not (ds.Tables("Purchase Invoice Item List")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_Item_ListDataTable(ds.Tables("Purchase Invoice Item List")))
            End If
            If (Not (ds.Tables("Receipt")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiptDataTable(ds.Tables("Receipt")))
            End If
            If (Not (ds.Tables("Banks")) Is Nothing) Then
                MyBase.Tables.Add(New BanksDataTable(ds.Tables("Banks")))
            End If
            If (Not (ds.Tables("Business Balance")) Is Nothing) Then
                MyBase.Tables.Add(New Business_BalanceDataTable(ds.Tables("Business Balance")))
            End If
            If (Not (ds.Tables("Business Balance Ledger")) Is Nothing) Then
                MyBase.Tables.Add(New Business_Balance_LedgerDataTable(ds.Tables("Business Balance Ledger")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("tblBusinessGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessGroupDataTable(ds.Tables("tblBusinessGroup")))
            End If
            If (Not (ds.Tables("tblInventory")) Is Nothing) Then
                MyBase.Tables.Add(New tblInventoryDataTable(ds.Tables("tblInventory")))
            End If
            If (Not (ds.Tables("tblinventoryledger")) Is Nothing) Then
                MyBase.Tables.Add(New tblinventoryledgerDataTable(ds.Tables("tblinventoryledger")))
            End If
            If (Not (ds.Tables("Item Group")) Is Nothing) Then
                MyBase.Tables.Add(New Item_GroupDataTable(ds.Tables("Item Group")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("Bank Balance Ledger")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_Balance_LedgerDataTable(ds.Tables("Bank Balance Ledger")))
            End If
            If (Not (ds.Tables("Bank Balance")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_BalanceDataTable(ds.Tables("Bank Balance")))
            End If
            If (Not (ds.Tables("tblremember")) Is Nothing) Then
                MyBase.Tables.Add(New tblrememberDataTable(ds.Tables("tblremember")))
            End If
            If (Not (ds.Tables("Brand")) Is Nothing) Then
                MyBase.Tables.Add(New BrandDataTable(ds.Tables("Brand")))
            End If
            If (Not (ds.Tables("Product Type")) Is Nothing) Then
                MyBase.Tables.Add(New Product_TypeDataTable(ds.Tables("Product Type")))
            End If
            If (Not (ds.Tables("Tag")) Is Nothing) Then
                MyBase.Tables.Add(New TagDataTable(ds.Tables("Tag")))
            End If
            If (Not (ds.Tables("Variant Type")) Is Nothing) Then
                MyBase.Tables.Add(New Variant_TypeDataTable(ds.Tables("Variant Type")))
            End If
            If (Not (ds.Tables("tblOffer")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfferDataTable(ds.Tables("tblOffer")))
            End If
            If (Not (ds.Tables("Measurement")) Is Nothing) Then
                MyBase.Tables.Add(New MeasurementDataTable(ds.Tables("Measurement")))
            End If
            If (Not (ds.Tables("Banks1")) Is Nothing) Then
                MyBase.Tables.Add(New Banks1DataTable(ds.Tables("Banks1")))
            End If
            If (Not (ds.Tables("Business1")) Is Nothing) Then
                MyBase.Tables.Add(New Business1DataTable(ds.Tables("Business1")))
            End If
            If (Not (ds.Tables("Park")) Is Nothing) Then
                MyBase.Tables.Add(New ParkDataTable(ds.Tables("Park")))
            End If
            If (Not (ds.Tables("Park_List")) Is Nothing) Then
                MyBase.Tables.Add(New Park_ListDataTable(ds.Tables("Park_List")))
            End If
            If (Not (ds.Tables("Delivery_Challan")) Is Nothing) Then
                MyBase.Tables.Add(New Delivery_ChallanDataTable(ds.Tables("Delivery_Challan")))
            End If
            If (Not (ds.Tables("Delivery_Challan_List")) Is Nothing) Then
                MyBase.Tables.Add(New Delivery_Challan_ListDataTable(ds.Tables("Delivery_Challan_List")))
            End If
            If (Not (ds.Tables("Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New QuotationDataTable(ds.Tables("Quotation")))
            End If
            If (Not (ds.Tables("Quotation_List")) Is Nothing) Then
                MyBase.Tables.Add(New Quotation_ListDataTable(ds.Tables("Quotation_List")))
            End If
            If (Not (ds.Tables("Purchase_Invoice_Order")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_OrderDataTable(ds.Tables("Purchase_Invoice_Order")))
            End If
            If (Not (ds.Tables("Purchase_Invoice_Order_List")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_Order_ListDataTable(ds.Tables("Purchase_Invoice_Order_List")))
            End If
            If (Not (ds.Tables("Sale_Invoice_Return")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_ReturnDataTable(ds.Tables("Sale_Invoice_Return")))
            End If
            If (Not (ds.Tables("Sale_Invoice_ReturnList")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_ReturnListDataTable(ds.Tables("Sale_Invoice_ReturnList")))
            End If
            If (Not (ds.Tables("Master Category")) Is Nothing) Then
                MyBase.Tables.Add(New Master_CategoryDataTable(ds.Tables("Master Category")))
            End If
            If (Not (ds.Tables("Multi_PriceMaster")) Is Nothing) Then
                MyBase.Tables.Add(New Multi_PriceMasterDataTable(ds.Tables("Multi_PriceMaster")))
            End If
            If (Not (ds.Tables("Business_CategoryWisePriceList")) Is Nothing) Then
                MyBase.Tables.Add(New Business_CategoryWisePriceListDataTable(ds.Tables("Business_CategoryWisePriceList")))
            End If
            If (Not (ds.Tables("Business_PriceList")) Is Nothing) Then
                MyBase.Tables.Add(New Business_PriceListDataTable(ds.Tables("Business_PriceList")))
            End If
            If (Not (ds.Tables("DayEndProcess")) Is Nothing) Then
                MyBase.Tables.Add(New DayEndProcessDataTable(ds.Tables("DayEndProcess")))
            End If
            If (Not (ds.Tables("SalesMan_Master")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMan_MasterDataTable(ds.Tables("SalesMan_Master")))
            End If
            If (Not (ds.Tables("Table_Master")) Is Nothing) Then
                MyBase.Tables.Add(New Table_MasterDataTable(ds.Tables("Table_Master")))
            End If
            If (Not (ds.Tables("Waiter_Master")) Is Nothing) Then
                MyBase.Tables.Add(New Waiter_MasterDataTable(ds.Tables("Waiter_Master")))
            End If
            If (Not (ds.Tables("Captain_Master")) Is Nothing) Then
                MyBase.Tables.Add(New Captain_MasterDataTable(ds.Tables("Captain_Master")))
            End If
            If (Not (ds.Tables("Order_Type")) Is Nothing) Then
                MyBase.Tables.Add(New Order_TypeDataTable(ds.Tables("Order_Type")))
            End If
            If (Not (ds.Tables("KitchenPrint_Master")) Is Nothing) Then
                MyBase.Tables.Add(New KitchenPrint_MasterDataTable(ds.Tables("KitchenPrint_Master")))
            End If
            If (Not (ds.Tables("Kot_Entry")) Is Nothing) Then
                MyBase.Tables.Add(New Kot_EntryDataTable(ds.Tables("Kot_Entry")))
            End If
            If (Not (ds.Tables("Kot_EntryList")) Is Nothing) Then
                MyBase.Tables.Add(New Kot_EntryListDataTable(ds.Tables("Kot_EntryList")))
            End If
            If (Not (ds.Tables("KotEntryDetailList")) Is Nothing) Then
                MyBase.Tables.Add(New KotEntryDetailListDataTable(ds.Tables("KotEntryDetailList")))
            End If
            If (Not (ds.Tables("TableCategory_Master")) Is Nothing) Then
                MyBase.Tables.Add(New TableCategory_MasterDataTable(ds.Tables("TableCategory_Master")))
            End If
            If (Not (ds.Tables("DataBaseBakup_Path")) Is Nothing) Then
                MyBase.Tables.Add(New DataBaseBakup_PathDataTable(ds.Tables("DataBaseBakup_Path")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableState = CType(MyBase.Tables("State"),StateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableState) Is Nothing) Then
                Me.tableState.InitVars
            End If
        End If
        Me.tableBusiness = CType(MyBase.Tables("Business"),BusinessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness) Is Nothing) Then
                Me.tableBusiness.InitVars
            End If
        End If
        Me.tableSale_Invoice = CType(MyBase.Tables("Sale Invoice"),Sale_InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_Invoice) Is Nothing) Then
                Me.tableSale_Invoice.InitVars
            End If
        End If
        Me.tableHSN = CType(MyBase.Tables("HSN"),HSNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHSN) Is Nothing) Then
                Me.tableHSN.InitVars
            End If
        End If
        Me.tableItem = CType(MyBase.Tables("Item"),ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItem) Is Nothing) Then
                Me.tableItem.InitVars
            End If
        End If
        Me.tableSale_Invoice_Item_List = CType(MyBase.Tables("Sale Invoice Item List"),Sale_Invoice_Item_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_Invoice_Item_List) Is Nothing) Then
                Me.tableSale_Invoice_Item_List.InitVars
            End If
        End If
        Me.tablePurchase_Invoice = CType(MyBase.Tables("Purchase Invoice"),Purchase_InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Invoice) Is Nothing) Then
                Me.tablePurchase_Invoice.InitVars
            End If
        End If
        Me.tablePurchase_Invoice_Item_List = CType(MyBase.Tables("Purchase Invoice Item List"),Purchase_Invoice_Item_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Invoice_Item_List) Is Nothing) Then
                Me.tablePurchase_Invoice_Item_List.InitVars
            End If
        End If
        Me.tableReceipt = CType(MyBase.Tables("Receipt"),ReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceipt) Is Nothing) Then
                Me.tableReceipt.InitVars
            End If
        End If
        Me.tableBanks = CType(MyBase.Tables("Banks"),BanksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanks) Is Nothing) Then
                Me.tableBanks.InitVars
            End If
        End If
        Me.tableBusiness_Balance = CType(MyBase.Tables("Business Balance"),Business_BalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness_Balance) Is Nothing) Then
                Me.tableBusiness_Balance.InitVars
            End If
        End If
        Me.tableBusiness_Balance_Ledger = CType(MyBase.Tables("Business Balance Ledger"),Business_Balance_LedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness_Balance_Ledger) Is Nothing) Then
                Me.tableBusiness_Balance_Ledger.InitVars
            End If
        End If
        Me.tableLogin = CType(MyBase.Tables("Login"),LoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin) Is Nothing) Then
                Me.tableLogin.InitVars
            End If
        End If
        Me.tabletblBusinessGroup = CType(MyBase.Tables("tblBusinessGroup"),tblBusinessGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBusinessGroup) Is Nothing) Then
                Me.tabletblBusinessGroup.InitVars
            End If
        End If
        Me.tabletblInventory = CType(MyBase.Tables("tblInventory"),tblInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInventory) Is Nothing) Then
                Me.tabletblInventory.InitVars
            End If
        End If
        Me.tabletblinventoryledger = CType(MyBase.Tables("tblinventoryledger"),tblinventoryledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblinventoryledger) Is Nothing) Then
                Me.tabletblinventoryledger.InitVars
            End If
        End If
        Me.tableItem_Group = CType(MyBase.Tables("Item Group"),Item_GroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItem_Group) Is Nothing) Then
                Me.tableItem_Group.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableBank_Balance_Ledger = CType(MyBase.Tables("Bank Balance Ledger"),Bank_Balance_LedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_Balance_Ledger) Is Nothing) Then
                Me.tableBank_Balance_Ledger.InitVars
            End If
        End If
        Me.tableBank_Balance = CType(MyBase.Tables("Bank Balance"),Bank_BalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_Balance) Is Nothing) Then
                Me.tableBank_Balance.InitVars
            End If
        End If
        Me.tabletblremember = CType(MyBase.Tables("tblremember"),tblrememberDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblremember) Is Nothing) Then
                Me.tabletblremember.InitVars
            End If
        End If
        Me.tableBrand = CType(MyBase.Tables("Brand"),BrandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrand) Is Nothing) Then
                Me.tableBrand.InitVars
            End If
        End If
        Me.tableProduct_Type = CType(MyBase.Tables("Product Type"),Product_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Type) Is Nothing) Then
                Me.tableProduct_Type.InitVars
            End If
        End If
        Me.tableTag = CType(MyBase.Tables("Tag"),TagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTag) Is Nothing) Then
                Me.tableTag.InitVars
            End If
        End If
        Me.tableVariant_Type = CType(MyBase.Tables("Variant Type"),Variant_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariant_Type) Is Nothing) Then
                Me.tableVariant_Type.InitVars
            End If
        End If
        Me.tabletblOffer = CType(MyBase.Tables("tblOffer"),tblOfferDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOffer) Is Nothing) Then
                Me.tabletblOffer.InitVars
            End If
        End If
        Me.tableMeasurement = CType(MyBase.Tables("Measurement"),MeasurementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMeasurement) Is Nothing) Then
                Me.tableMeasurement.InitVars
            End If
        End If
        Me.tableBanks1 = CType(MyBase.Tables("Banks1"),Banks1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanks1) Is Nothing) Then
                Me.tableBanks1.InitVars
            End If
        End If
        Me.tableBusiness1 = CType(MyBase.Tables("Business1"),Business1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness1) Is Nothing) Then
                Me.tableBusiness1.InitVars
            End If
        End If
        Me.tablePark = CType(MyBase.Tables("Park"),ParkDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePark) Is Nothing) Then
                Me.tablePark.InitVars
            End If
        End If
        Me.tablePark_List = CType(MyBase.Tables("Park_List"),Park_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePark_List) Is Nothing) Then
                Me.tablePark_List.InitVars
            End If
        End If
        Me.tableDelivery_Challan = CType(MyBase.Tables("Delivery_Challan"),Delivery_ChallanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelivery_Challan) Is Nothing) Then
                Me.tableDelivery_Challan.InitVars
            End If
        End If
        Me.tableDelivery_Challan_List = CType(MyBase.Tables("Delivery_Challan_List"),Delivery_Challan_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelivery_Challan_List) Is Nothing) Then
                Me.tableDelivery_Challan_List.InitVars
            End If
        End If
        Me.tableQuotation = CType(MyBase.Tables("Quotation"),QuotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation) Is Nothing) Then
                Me.tableQuotation.InitVars
            End If
        End If
        Me.tableQuotation_List = CType(MyBase.Tables("Quotation_List"),Quotation_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation_List) Is Nothing) Then
                Me.tableQuotation_List.InitVars
            End If
        End If
        Me.tablePurchase_Invoice_Order = CType(MyBase.Tables("Purchase_Invoice_Order"),Purchase_Invoice_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Invoice_Order) Is Nothing) Then
                Me.tablePurchase_Invoice_Order.InitVars
            End If
        End If
        Me.tablePurchase_Invoice_Order_List = CType(MyBase.Tables("Purchase_Invoice_Order_List"),Purchase_Invoice_Order_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Invoice_Order_List) Is Nothing) Then
                Me.tablePurchase_Invoice_Order_List.InitVars
            End If
        End If
        Me.tableSale_Invoice_Return = CType(MyBase.Tables("Sale_Invoice_Return"),Sale_Invoice_ReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_Invoice_Return) Is Nothing) Then
                Me.tableSale_Invoice_Return.InitVars
            End If
        End If
        Me.tableSale_Invoice_ReturnList = CType(MyBase.Tables("Sale_Invoice_ReturnList"),Sale_Invoice_ReturnListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_Invoice_ReturnList) Is Nothing) Then
                Me.tableSale_Invoice_ReturnList.InitVars
            End If
        End If
        Me.tableMaster_Category = CType(MyBase.Tables("Master Category"),Master_CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaster_Category) Is Nothing) Then
                Me.tableMaster_Category.InitVars
            End If
        End If
        Me.tableMulti_PriceMaster = CType(MyBase.Tables("Multi_PriceMaster"),Multi_PriceMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMulti_PriceMaster) Is Nothing) Then
                Me.tableMulti_PriceMaster.InitVars
            End If
        End If
        Me.tableBusiness_CategoryWisePriceList = CType(MyBase.Tables("Business_CategoryWisePriceList"),Business_CategoryWisePriceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness_CategoryWisePriceList) Is Nothing) Then
                Me.tableBusiness_CategoryWisePriceList.InitVars
            End If
        End If
        Me.tableBusiness_PriceList = CType(MyBase.Tables("Business_PriceList"),Business_PriceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBusiness_PriceList) Is Nothing) Then
                Me.tableBusiness_PriceList.InitVars
            End If
        End If
        Me.tableDayEndProcess = CType(MyBase.Tables("DayEndProcess"),DayEndProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDayEndProcess) Is Nothing) Then
                Me.tableDayEndProcess.InitVars
            End If
        End If
        Me.tableSalesMan_Master = CType(MyBase.Tables("SalesMan_Master"),SalesMan_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesMan_Master) Is Nothing) Then
                Me.tableSalesMan_Master.InitVars
            End If
        End If
        Me.tableTable_Master = CType(MyBase.Tables("Table_Master"),Table_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_Master) Is Nothing) Then
                Me.tableTable_Master.InitVars
            End If
        End If
        Me.tableWaiter_Master = CType(MyBase.Tables("Waiter_Master"),Waiter_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaiter_Master) Is Nothing) Then
                Me.tableWaiter_Master.InitVars
            End If
        End If
        Me.tableCaptain_Master = CType(MyBase.Tables("Captain_Master"),Captain_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaptain_Master) Is Nothing) Then
                Me.tableCaptain_Master.InitVars
            End If
        End If
        Me.tableOrder_Type = CType(MyBase.Tables("Order_Type"),Order_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Type) Is Nothing) Then
                Me.tableOrder_Type.InitVars
            End If
        End If
        Me.tableKitchenPrint_Master = CType(MyBase.Tables("KitchenPrint_Master"),KitchenPrint_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKitchenPrint_Master) Is Nothing) Then
                Me.tableKitchenPrint_Master.InitVars
            End If
        End If
        Me.tableKot_Entry = CType(MyBase.Tables("Kot_Entry"),Kot_EntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKot_Entry) Is Nothing) Then
                Me.tableKot_Entry.InitVars
            End If
        End If
        Me.tableKot_EntryList = CType(MyBase.Tables("Kot_EntryList"),Kot_EntryListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKot_EntryList) Is Nothing) Then
                Me.tableKot_EntryList.InitVars
            End If
        End If
        Me.tableKotEntryDetailList = CType(MyBase.Tables("KotEntryDetailList"),KotEntryDetailListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKotEntryDetailList) Is Nothing) Then
                Me.tableKotEntryDetailList.InitVars
            End If
        End If
        Me.tableTableCategory_Master = CType(MyBase.Tables("TableCategory_Master"),TableCategory_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableCategory_Master) Is Nothing) Then
                Me.tableTableCategory_Master.InitVars
            End If
        End If
        Me.tableDataBaseBakup_Path = CType(MyBase.Tables("DataBaseBakup_Path"),DataBaseBakup_PathDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataBaseBakup_Path) Is Nothing) Then
                Me.tableDataBaseBakup_Path.InitVars
            End If
        End If
    End Sub
    
End Class
