Namespace DrateNex_OfficeDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DrateNex_OfficeDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._stateTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.State.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._stateTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._parkTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Park.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._parkTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._park_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Park_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._park_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._delivery_ChallanTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Delivery_Challan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._delivery_ChallanTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._delivery_Challan_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Delivery_Challan_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._delivery_Challan_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._quotationTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Quotation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._quotationTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._quotation_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Quotation_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._quotation_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Purchase_Invoice_Order.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._purchase_Invoice_OrderTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Purchase_Invoice_Order_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._purchase_Invoice_Order_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Sale_Invoice_Return.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._sale_Invoice_ReturnTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Sale_Invoice_ReturnList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._sale_Invoice_ReturnListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._master_CategoryTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Master_Category.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._master_CategoryTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._multi_PriceMasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Multi_PriceMaster.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._multi_PriceMasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._business_PriceListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Business_PriceList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._business_PriceListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._dayEndProcessTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.DayEndProcess.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._dayEndProcessTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._salesMan_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.SalesMan_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._salesMan_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._table_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Table_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._table_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._waiter_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Waiter_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._waiter_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._captain_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Captain_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._captain_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._order_TypeTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Order_Type.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._order_TypeTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.KitchenPrint_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._kitchenPrint_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._kot_EntryTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Kot_Entry.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._kot_EntryTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._kot_EntryListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Kot_EntryList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._kot_EntryListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Business_CategoryWisePriceList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._business_CategoryWisePriceListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tableCategory_MasterTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.TableCategory_Master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tableCategory_MasterTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._banks1TableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Banks1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._banks1TableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tblOfferTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.tblOffer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tblOfferTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._businessTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Business.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._businessTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._sale_InvoiceTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Sale_Invoice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._sale_InvoiceTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._hSNTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.HSN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._hSNTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._itemTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Item.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._itemTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Sale_Invoice_Item_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._sale_Invoice_Item_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._purchase_InvoiceTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Purchase_Invoice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._purchase_InvoiceTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Purchase_Invoice_Item_List.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._purchase_Invoice_Item_ListTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._receiptTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Receipt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._receiptTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._banksTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Banks.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._banksTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._business_BalanceTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Business_Balance.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._business_BalanceTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._business_Balance_LedgerTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Business_Balance_Ledger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._business_Balance_LedgerTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._measurementTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Measurement.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._measurementTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._loginTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Login.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._loginTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tblInventoryTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.tblInventory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tblInventoryTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tblinventoryledgerTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.tblinventoryledger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tblinventoryledgerTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._item_GroupTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Item_Group.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._item_GroupTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._companyTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._companyTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Bank_Balance_Ledger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._bank_Balance_LedgerTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._bank_BalanceTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Bank_Balance.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._bank_BalanceTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tblrememberTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.tblremember.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tblrememberTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._brandTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Brand.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._brandTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._product_TypeTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Product_Type.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._product_TypeTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tagTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Tag.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tagTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._variant_TypeTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.Variant_Type.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._variant_TypeTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._tblBusinessGroupTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.tblBusinessGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._tblBusinessGroupTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            If (Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing) Then
                Dim added() As Global.System.Data.DataRow = dataSet.DataBaseBakup_Path.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (added) Is Nothing)  _
                            AndAlso (0 < added.Length)) Then
                    result = (result + Me._dataBaseBakup_PathTableAdapter.Update(added))
                    allAddedRows.AddRange(added)
                End If
            End If
            Return result
        End Function
    End Class
End Namespace
