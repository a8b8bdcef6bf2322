Namespace DrateNex_OfficeDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _stateTableAdapter As StateTableAdapter
        
        Private _businessTableAdapter As BusinessTableAdapter
        
        Private _sale_InvoiceTableAdapter As Sale_InvoiceTableAdapter
        
        Private _hSNTableAdapter As HSNTableAdapter
        
        Private _itemTableAdapter As ItemTableAdapter
        
        Private _sale_Invoice_Item_ListTableAdapter As Sale_Invoice_Item_ListTableAdapter
        
        Private _purchase_InvoiceTableAdapter As Purchase_InvoiceTableAdapter
        
        Private _purchase_Invoice_Item_ListTableAdapter As Purchase_Invoice_Item_ListTableAdapter
        
        Private _receiptTableAdapter As ReceiptTableAdapter
        
        Private _banksTableAdapter As BanksTableAdapter
        
        Private _business_BalanceTableAdapter As Business_BalanceTableAdapter
        
        Private _business_Balance_LedgerTableAdapter As Business_Balance_LedgerTableAdapter
        
        Private _loginTableAdapter As LoginTableAdapter
        
        Private _tblBusinessGroupTableAdapter As tblBusinessGroupTableAdapter
        
        Private _tblInventoryTableAdapter As tblInventoryTableAdapter
        
        Private _tblinventoryledgerTableAdapter As tblinventoryledgerTableAdapter
        
        Private _item_GroupTableAdapter As Item_GroupTableAdapter
        
        Private _companyTableAdapter As CompanyTableAdapter
        
        Private _bank_Balance_LedgerTableAdapter As Bank_Balance_LedgerTableAdapter
        
        Private _bank_BalanceTableAdapter As Bank_BalanceTableAdapter
        
        Private _tblrememberTableAdapter As tblrememberTableAdapter
        
        Private _brandTableAdapter As BrandTableAdapter
        
        Private _product_TypeTableAdapter As Product_TypeTableAdapter
        
        Private _tagTableAdapter As TagTableAdapter
        
        Private _variant_TypeTableAdapter As Variant_TypeTableAdapter
        
        Private _tblOfferTableAdapter As tblOfferTableAdapter
        
        Private _measurementTableAdapter As MeasurementTableAdapter
        
        Private _banks1TableAdapter As Banks1TableAdapter
        
        Private _parkTableAdapter As ParkTableAdapter
        
        Private _park_ListTableAdapter As Park_ListTableAdapter
        
        Private _delivery_ChallanTableAdapter As Delivery_ChallanTableAdapter
        
        Private _delivery_Challan_ListTableAdapter As Delivery_Challan_ListTableAdapter
        
        Private _quotationTableAdapter As QuotationTableAdapter
        
        Private _quotation_ListTableAdapter As Quotation_ListTableAdapter
        
        Private _purchase_Invoice_OrderTableAdapter As Purchase_Invoice_OrderTableAdapter
        
        Private _purchase_Invoice_Order_ListTableAdapter As Purchase_Invoice_Order_ListTableAdapter
        
        Private _sale_Invoice_ReturnTableAdapter As Sale_Invoice_ReturnTableAdapter
        
        Private _sale_Invoice_ReturnListTableAdapter As Sale_Invoice_ReturnListTableAdapter
        
        Private _master_CategoryTableAdapter As Master_CategoryTableAdapter
        
        Private _multi_PriceMasterTableAdapter As Multi_PriceMasterTableAdapter
        
        Private _business_CategoryWisePriceListTableAdapter As Business_CategoryWisePriceListTableAdapter
        
        Private _business_PriceListTableAdapter As Business_PriceListTableAdapter
        
        Private _dayEndProcessTableAdapter As DayEndProcessTableAdapter
        
        Private _salesMan_MasterTableAdapter As SalesMan_MasterTableAdapter
        
        Private _table_MasterTableAdapter As Table_MasterTableAdapter
        
        Private _waiter_MasterTableAdapter As Waiter_MasterTableAdapter
        
        Private _captain_MasterTableAdapter As Captain_MasterTableAdapter
        
        Private _order_TypeTableAdapter As Order_TypeTableAdapter
        
        Private _kitchenPrint_MasterTableAdapter As KitchenPrint_MasterTableAdapter
        
        Private _kot_EntryTableAdapter As Kot_EntryTableAdapter
        
        Private _kot_EntryListTableAdapter As Kot_EntryListTableAdapter
        
        Private _tableCategory_MasterTableAdapter As TableCategory_MasterTableAdapter
        
        Private _dataBaseBakup_PathTableAdapter As DataBaseBakup_PathTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Master_CategoryTableAdapter() As Master_CategoryTableAdapter
            Get
                Return Me._master_CategoryTableAdapter
            End Get
            Set
                Me._master_CategoryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Multi_PriceMasterTableAdapter() As Multi_PriceMasterTableAdapter
            Get
                Return Me._multi_PriceMasterTableAdapter
            End Get
            Set
                Me._multi_PriceMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Business_CategoryWisePriceListTableAdapter() As Business_CategoryWisePriceListTableAdapter
            Get
                Return Me._business_CategoryWisePriceListTableAdapter
            End Get
            Set
                Me._business_CategoryWisePriceListTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Business_PriceListTableAdapter() As Business_PriceListTableAdapter
            Get
                Return Me._business_PriceListTableAdapter
            End Get
            Set
                Me._business_PriceListTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DayEndProcessTableAdapter() As DayEndProcessTableAdapter
            Get
                Return Me._dayEndProcessTableAdapter
            End Get
            Set
                Me._dayEndProcessTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SalesMan_MasterTableAdapter() As SalesMan_MasterTableAdapter
            Get
                Return Me._salesMan_MasterTableAdapter
            End Get
            Set
                Me._salesMan_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Table_MasterTableAdapter() As Table_MasterTableAdapter
            Get
                Return Me._table_MasterTableAdapter
            End Get
            Set
                Me._table_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Waiter_MasterTableAdapter() As Waiter_MasterTableAdapter
            Get
                Return Me._waiter_MasterTableAdapter
            End Get
            Set
                Me._waiter_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Captain_MasterTableAdapter() As Captain_MasterTableAdapter
            Get
                Return Me._captain_MasterTableAdapter
            End Get
            Set
                Me._captain_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Order_TypeTableAdapter() As Order_TypeTableAdapter
            Get
                Return Me._order_TypeTableAdapter
            End Get
            Set
                Me._order_TypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property KitchenPrint_MasterTableAdapter() As KitchenPrint_MasterTableAdapter
            Get
                Return Me._kitchenPrint_MasterTableAdapter
            End Get
            Set
                Me._kitchenPrint_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Kot_EntryTableAdapter() As Kot_EntryTableAdapter
            Get
                Return Me._kot_EntryTableAdapter
            End Get
            Set
                Me._kot_EntryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Kot_EntryListTableAdapter() As Kot_EntryListTableAdapter
            Get
                Return Me._kot_EntryListTableAdapter
            End Get
            Set
                Me._kot_EntryListTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TableCategory_MasterTableAdapter() As TableCategory_MasterTableAdapter
            Get
                Return Me._tableCategory_MasterTableAdapter
            End Get
            Set
                Me._tableCategory_MasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DataBaseBakup_PathTableAdapter() As DataBaseBakup_PathTableAdapter
            Get
                Return Me._dataBaseBakup_PathTableAdapter
            End Get
            Set
                Me._dataBaseBakup_PathTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._stateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stateTableAdapter.Connection
                End If
                If ((Not (Me._businessTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._businessTableAdapter.Connection) Is Nothing)) Then
                    Return Me._businessTableAdapter.Connection
                End If
                If ((Not (Me._sale_InvoiceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sale_InvoiceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sale_InvoiceTableAdapter.Connection
                End If
                If ((Not (Me._hSNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hSNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hSNTableAdapter.Connection
                End If
                If ((Not (Me._itemTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._itemTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemTableAdapter.Connection
                End If
                If ((Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sale_Invoice_Item_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sale_Invoice_Item_ListTableAdapter.Connection
                End If
                If ((Not (Me._purchase_InvoiceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchase_InvoiceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchase_InvoiceTableAdapter.Connection
                End If
                If ((Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchase_Invoice_Item_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchase_Invoice_Item_ListTableAdapter.Connection
                End If
                If ((Not (Me._receiptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._receiptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._receiptTableAdapter.Connection
                End If
                If ((Not (Me._banksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._banksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._banksTableAdapter.Connection
                End If
                If ((Not (Me._business_BalanceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._business_BalanceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._business_BalanceTableAdapter.Connection
                End If
                If ((Not (Me._business_Balance_LedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._business_Balance_LedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._business_Balance_LedgerTableAdapter.Connection
                End If
                If ((Not (Me._loginTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loginTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loginTableAdapter.Connection
                End If
                If ((Not (Me._tblBusinessGroupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblBusinessGroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblBusinessGroupTableAdapter.Connection
                End If
                If ((Not (Me._tblInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblInventoryTableAdapter.Connection
                End If
                If ((Not (Me._tblinventoryledgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblinventoryledgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblinventoryledgerTableAdapter.Connection
                End If
                If ((Not (Me._item_GroupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._item_GroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._item_GroupTableAdapter.Connection
                End If
                If ((Not (Me._companyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyTableAdapter.Connection
                End If
                If ((Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bank_Balance_LedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bank_Balance_LedgerTableAdapter.Connection
                End If
                If ((Not (Me._bank_BalanceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bank_BalanceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bank_BalanceTableAdapter.Connection
                End If
                If ((Not (Me._tblrememberTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblrememberTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblrememberTableAdapter.Connection
                End If
                If ((Not (Me._brandTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._brandTableAdapter.Connection) Is Nothing)) Then
                    Return Me._brandTableAdapter.Connection
                End If
                If ((Not (Me._product_TypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._product_TypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._product_TypeTableAdapter.Connection
                End If
                If ((Not (Me._tagTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tagTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tagTableAdapter.Connection
                End If
                If ((Not (Me._variant_TypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._variant_TypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._variant_TypeTableAdapter.Connection
                End If
                If ((Not (Me._tblOfferTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblOfferTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblOfferTableAdapter.Connection
                End If
                If ((Not (Me._measurementTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._measurementTableAdapter.Connection) Is Nothing)) Then
                    Return Me._measurementTableAdapter.Connection
                End If
                If ((Not (Me._banks1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._banks1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._banks1TableAdapter.Connection
                End If
                If ((Not (Me._parkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._parkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._parkTableAdapter.Connection
                End If
                If ((Not (Me._park_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._park_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._park_ListTableAdapter.Connection
                End If
                If ((Not (Me._delivery_ChallanTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delivery_ChallanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._delivery_ChallanTableAdapter.Connection
                End If
                If ((Not (Me._delivery_Challan_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delivery_Challan_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._delivery_Challan_ListTableAdapter.Connection
                End If
                If ((Not (Me._quotationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._quotationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quotationTableAdapter.Connection
                End If
                If ((Not (Me._quotation_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._quotation_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quotation_ListTableAdapter.Connection
                End If
                If ((Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchase_Invoice_OrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchase_Invoice_OrderTableAdapter.Connection
                End If
                If ((Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchase_Invoice_Order_ListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchase_Invoice_Order_ListTableAdapter.Connection
                End If
                If ((Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sale_Invoice_ReturnTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sale_Invoice_ReturnTableAdapter.Connection
                End If
                If ((Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sale_Invoice_ReturnListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sale_Invoice_ReturnListTableAdapter.Connection
                End If
                If ((Not (Me._master_CategoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._master_CategoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._master_CategoryTableAdapter.Connection
                End If
                If ((Not (Me._multi_PriceMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._multi_PriceMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._multi_PriceMasterTableAdapter.Connection
                End If
                If ((Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._business_CategoryWisePriceListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._business_CategoryWisePriceListTableAdapter.Connection
                End If
                If ((Not (Me._business_PriceListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._business_PriceListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._business_PriceListTableAdapter.Connection
                End If
                If ((Not (Me._dayEndProcessTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dayEndProcessTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dayEndProcessTableAdapter.Connection
                End If
                If ((Not (Me._salesMan_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesMan_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesMan_MasterTableAdapter.Connection
                End If
                If ((Not (Me._table_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._table_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._table_MasterTableAdapter.Connection
                End If
                If ((Not (Me._waiter_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._waiter_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._waiter_MasterTableAdapter.Connection
                End If
                If ((Not (Me._captain_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._captain_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._captain_MasterTableAdapter.Connection
                End If
                If ((Not (Me._order_TypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._order_TypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._order_TypeTableAdapter.Connection
                End If
                If ((Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kitchenPrint_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kitchenPrint_MasterTableAdapter.Connection
                End If
                If ((Not (Me._kot_EntryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kot_EntryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kot_EntryTableAdapter.Connection
                End If
                If ((Not (Me._kot_EntryListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kot_EntryListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kot_EntryListTableAdapter.Connection
                End If
                If ((Not (Me._tableCategory_MasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tableCategory_MasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tableCategory_MasterTableAdapter.Connection
                End If
                If ((Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dataBaseBakup_PathTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dataBaseBakup_PathTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._stateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._businessTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sale_InvoiceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hSNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_InvoiceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._receiptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._banksTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._business_BalanceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._business_Balance_LedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblBusinessGroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblinventoryledgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._item_GroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bank_BalanceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblrememberTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._brandTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._product_TypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tagTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._variant_TypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblOfferTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._measurementTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._banks1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._parkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._park_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._delivery_ChallanTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._delivery_Challan_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quotation_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._master_CategoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._multi_PriceMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._business_PriceListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dayEndProcessTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesMan_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._table_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._waiter_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._captain_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._order_TypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kot_EntryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kot_EntryListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tableCategory_MasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
    End Class
End Namespace
