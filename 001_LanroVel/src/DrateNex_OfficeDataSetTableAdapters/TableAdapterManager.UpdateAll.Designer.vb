Option Strict Off
Option Explicit On

Namespace DrateNex_OfficeDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Overloads Function UpdateAll(ByVal dataSet As DrateNex_OfficeDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._stateTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._businessTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._businessTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sale_InvoiceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sale_InvoiceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._hSNTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._hSNTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._itemTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sale_Invoice_Item_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchase_InvoiceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchase_InvoiceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchase_Invoice_Item_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._receiptTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._receiptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._banksTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._banksTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._business_BalanceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._business_BalanceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._business_Balance_LedgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._business_Balance_LedgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._loginTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loginTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblBusinessGroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblBusinessGroupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblInventoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblInventoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblinventoryledgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblinventoryledgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._item_GroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._item_GroupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._companyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bank_Balance_LedgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bank_BalanceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bank_BalanceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblrememberTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblrememberTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._brandTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._brandTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._product_TypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._product_TypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tagTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tagTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._variant_TypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._variant_TypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tblOfferTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblOfferTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._measurementTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._measurementTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._banks1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._banks1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._parkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._parkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._park_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._park_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._delivery_ChallanTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._delivery_ChallanTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._delivery_Challan_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._delivery_Challan_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._quotationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quotationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._quotation_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quotation_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchase_Invoice_OrderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchase_Invoice_Order_ListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sale_Invoice_ReturnTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sale_Invoice_ReturnListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._master_CategoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._master_CategoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._multi_PriceMasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._multi_PriceMasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._business_CategoryWisePriceListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._business_PriceListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._business_PriceListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dayEndProcessTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dayEndProcessTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesMan_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesMan_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._table_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._table_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._waiter_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._waiter_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._captain_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._captain_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._order_TypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._order_TypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kitchenPrint_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kot_EntryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kot_EntryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kot_EntryListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kot_EntryListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tableCategory_MasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tableCategory_MasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dataBaseBakup_PathTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim disposableTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (disposableTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._stateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stateTableAdapter, Me._stateTableAdapter.Connection)
                    Me._stateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stateTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._businessTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._businessTableAdapter, Me._businessTableAdapter.Connection)
                    Me._businessTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._businessTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._businessTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._businessTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._businessTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sale_InvoiceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sale_InvoiceTableAdapter, Me._sale_InvoiceTableAdapter.Connection)
                    Me._sale_InvoiceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_InvoiceTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sale_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sale_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sale_InvoiceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hSNTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hSNTableAdapter, Me._hSNTableAdapter.Connection)
                    Me._hSNTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._hSNTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._hSNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hSNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hSNTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemTableAdapter, Me._itemTableAdapter.Connection)
                    Me._itemTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sale_Invoice_Item_ListTableAdapter, Me._sale_Invoice_Item_ListTableAdapter.Connection)
                    Me._sale_Invoice_Item_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_Item_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sale_Invoice_Item_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sale_Invoice_Item_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sale_Invoice_Item_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchase_InvoiceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchase_InvoiceTableAdapter, Me._purchase_InvoiceTableAdapter.Connection)
                    Me._purchase_InvoiceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_InvoiceTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchase_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchase_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchase_InvoiceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchase_Invoice_Item_ListTableAdapter, Me._purchase_Invoice_Item_ListTableAdapter.Connection)
                    Me._purchase_Invoice_Item_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_Item_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchase_Invoice_Item_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchase_Invoice_Item_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchase_Invoice_Item_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._receiptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._receiptTableAdapter, Me._receiptTableAdapter.Connection)
                    Me._receiptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._receiptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._receiptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._receiptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._banksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._banksTableAdapter, Me._banksTableAdapter.Connection)
                    Me._banksTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._banksTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._banksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._banksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._banksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._business_BalanceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._business_BalanceTableAdapter, Me._business_BalanceTableAdapter.Connection)
                    Me._business_BalanceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._business_BalanceTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._business_BalanceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._business_BalanceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._business_BalanceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._business_Balance_LedgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._business_Balance_LedgerTableAdapter, Me._business_Balance_LedgerTableAdapter.Connection)
                    Me._business_Balance_LedgerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._business_Balance_LedgerTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._business_Balance_LedgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._business_Balance_LedgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._business_Balance_LedgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loginTableAdapter, Me._loginTableAdapter.Connection)
                    Me._loginTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loginTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loginTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblBusinessGroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblBusinessGroupTableAdapter, Me._tblBusinessGroupTableAdapter.Connection)
                    Me._tblBusinessGroupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBusinessGroupTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblBusinessGroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblBusinessGroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblBusinessGroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblInventoryTableAdapter, Me._tblInventoryTableAdapter.Connection)
                    Me._tblInventoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblInventoryTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblinventoryledgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblinventoryledgerTableAdapter, Me._tblinventoryledgerTableAdapter.Connection)
                    Me._tblinventoryledgerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblinventoryledgerTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblinventoryledgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblinventoryledgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblinventoryledgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._item_GroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._item_GroupTableAdapter, Me._item_GroupTableAdapter.Connection)
                    Me._item_GroupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._item_GroupTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._item_GroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._item_GroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._item_GroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyTableAdapter, Me._companyTableAdapter.Connection)
                    Me._companyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bank_Balance_LedgerTableAdapter, Me._bank_Balance_LedgerTableAdapter.Connection)
                    Me._bank_Balance_LedgerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_Balance_LedgerTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bank_Balance_LedgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bank_Balance_LedgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bank_Balance_LedgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bank_BalanceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bank_BalanceTableAdapter, Me._bank_BalanceTableAdapter.Connection)
                    Me._bank_BalanceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_BalanceTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bank_BalanceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bank_BalanceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bank_BalanceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblrememberTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblrememberTableAdapter, Me._tblrememberTableAdapter.Connection)
                    Me._tblrememberTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblrememberTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblrememberTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblrememberTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblrememberTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._brandTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._brandTableAdapter, Me._brandTableAdapter.Connection)
                    Me._brandTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._brandTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._brandTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._brandTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._brandTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._product_TypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._product_TypeTableAdapter, Me._product_TypeTableAdapter.Connection)
                    Me._product_TypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._product_TypeTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._product_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._product_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._product_TypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tagTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tagTableAdapter, Me._tagTableAdapter.Connection)
                    Me._tagTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tagTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tagTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tagTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tagTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._variant_TypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._variant_TypeTableAdapter, Me._variant_TypeTableAdapter.Connection)
                    Me._variant_TypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._variant_TypeTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._variant_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._variant_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._variant_TypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblOfferTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblOfferTableAdapter, Me._tblOfferTableAdapter.Connection)
                    Me._tblOfferTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblOfferTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblOfferTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblOfferTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblOfferTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._measurementTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._measurementTableAdapter, Me._measurementTableAdapter.Connection)
                    Me._measurementTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._measurementTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._measurementTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._measurementTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._measurementTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._banks1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._banks1TableAdapter, Me._banks1TableAdapter.Connection)
                    Me._banks1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._banks1TableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._banks1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._banks1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._banks1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._parkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._parkTableAdapter, Me._parkTableAdapter.Connection)
                    Me._parkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._parkTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._parkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._parkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._parkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._park_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._park_ListTableAdapter, Me._park_ListTableAdapter.Connection)
                    Me._park_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._park_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._park_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._park_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._park_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delivery_ChallanTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delivery_ChallanTableAdapter, Me._delivery_ChallanTableAdapter.Connection)
                    Me._delivery_ChallanTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._delivery_ChallanTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._delivery_ChallanTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delivery_ChallanTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delivery_ChallanTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delivery_Challan_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delivery_Challan_ListTableAdapter, Me._delivery_Challan_ListTableAdapter.Connection)
                    Me._delivery_Challan_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._delivery_Challan_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._delivery_Challan_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delivery_Challan_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delivery_Challan_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quotationTableAdapter, Me._quotationTableAdapter.Connection)
                    Me._quotationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quotationTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quotationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quotationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quotationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quotation_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quotation_ListTableAdapter, Me._quotation_ListTableAdapter.Connection)
                    Me._quotation_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quotation_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quotation_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quotation_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quotation_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchase_Invoice_OrderTableAdapter, Me._purchase_Invoice_OrderTableAdapter.Connection)
                    Me._purchase_Invoice_OrderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_OrderTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchase_Invoice_OrderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchase_Invoice_OrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchase_Invoice_OrderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchase_Invoice_Order_ListTableAdapter, Me._purchase_Invoice_Order_ListTableAdapter.Connection)
                    Me._purchase_Invoice_Order_ListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_Order_ListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchase_Invoice_Order_ListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchase_Invoice_Order_ListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchase_Invoice_Order_ListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sale_Invoice_ReturnTableAdapter, Me._sale_Invoice_ReturnTableAdapter.Connection)
                    Me._sale_Invoice_ReturnTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_ReturnTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sale_Invoice_ReturnTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sale_Invoice_ReturnTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sale_Invoice_ReturnTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sale_Invoice_ReturnListTableAdapter, Me._sale_Invoice_ReturnListTableAdapter.Connection)
                    Me._sale_Invoice_ReturnListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_ReturnListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sale_Invoice_ReturnListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sale_Invoice_ReturnListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sale_Invoice_ReturnListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._master_CategoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._master_CategoryTableAdapter, Me._master_CategoryTableAdapter.Connection)
                    Me._master_CategoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._master_CategoryTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._master_CategoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._master_CategoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._master_CategoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._multi_PriceMasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._multi_PriceMasterTableAdapter, Me._multi_PriceMasterTableAdapter.Connection)
                    Me._multi_PriceMasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._multi_PriceMasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._multi_PriceMasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._multi_PriceMasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._multi_PriceMasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._business_CategoryWisePriceListTableAdapter, Me._business_CategoryWisePriceListTableAdapter.Connection)
                    Me._business_CategoryWisePriceListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._business_CategoryWisePriceListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._business_CategoryWisePriceListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._business_CategoryWisePriceListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._business_CategoryWisePriceListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._business_PriceListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._business_PriceListTableAdapter, Me._business_PriceListTableAdapter.Connection)
                    Me._business_PriceListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._business_PriceListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._business_PriceListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._business_PriceListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._business_PriceListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dayEndProcessTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dayEndProcessTableAdapter, Me._dayEndProcessTableAdapter.Connection)
                    Me._dayEndProcessTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dayEndProcessTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dayEndProcessTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dayEndProcessTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dayEndProcessTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesMan_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesMan_MasterTableAdapter, Me._salesMan_MasterTableAdapter.Connection)
                    Me._salesMan_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesMan_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesMan_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesMan_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesMan_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._table_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._table_MasterTableAdapter, Me._table_MasterTableAdapter.Connection)
                    Me._table_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._table_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._table_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._table_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._table_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._waiter_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._waiter_MasterTableAdapter, Me._waiter_MasterTableAdapter.Connection)
                    Me._waiter_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._waiter_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._waiter_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._waiter_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._waiter_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._captain_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._captain_MasterTableAdapter, Me._captain_MasterTableAdapter.Connection)
                    Me._captain_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._captain_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._captain_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._captain_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._captain_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._order_TypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._order_TypeTableAdapter, Me._order_TypeTableAdapter.Connection)
                    Me._order_TypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._order_TypeTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._order_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._order_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._order_TypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kitchenPrint_MasterTableAdapter, Me._kitchenPrint_MasterTableAdapter.Connection)
                    Me._kitchenPrint_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kitchenPrint_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kitchenPrint_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kitchenPrint_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kitchenPrint_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kot_EntryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kot_EntryTableAdapter, Me._kot_EntryTableAdapter.Connection)
                    Me._kot_EntryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kot_EntryTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kot_EntryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kot_EntryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kot_EntryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kot_EntryListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kot_EntryListTableAdapter, Me._kot_EntryListTableAdapter.Connection)
                    Me._kot_EntryListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._kot_EntryListTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._kot_EntryListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kot_EntryListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kot_EntryListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tableCategory_MasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tableCategory_MasterTableAdapter, Me._tableCategory_MasterTableAdapter.Connection)
                    Me._tableCategory_MasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tableCategory_MasterTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tableCategory_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tableCategory_MasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tableCategory_MasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dataBaseBakup_PathTableAdapter, Me._dataBaseBakup_PathTableAdapter.Connection)
                    Me._dataBaseBakup_PathTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dataBaseBakup_PathTableAdapter.Transaction = CType(disposableTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dataBaseBakup_PathTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dataBaseBakup_PathTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dataBaseBakup_PathTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                disposableTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Exception
                disposableTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._stateTableAdapter) Is Nothing) Then
                    Me._stateTableAdapter.Connection = CType(revertConnections(Me._stateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._businessTableAdapter) Is Nothing) Then
                    Me._businessTableAdapter.Connection = CType(revertConnections(Me._businessTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._businessTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sale_InvoiceTableAdapter) Is Nothing) Then
                    Me._sale_InvoiceTableAdapter.Connection = CType(revertConnections(Me._sale_InvoiceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_InvoiceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hSNTableAdapter) Is Nothing) Then
                    Me._hSNTableAdapter.Connection = CType(revertConnections(Me._hSNTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._hSNTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemTableAdapter) Is Nothing) Then
                    Me._itemTableAdapter.Connection = CType(revertConnections(Me._itemTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sale_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    Me._sale_Invoice_Item_ListTableAdapter.Connection = CType(revertConnections(Me._sale_Invoice_Item_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_Item_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchase_InvoiceTableAdapter) Is Nothing) Then
                    Me._purchase_InvoiceTableAdapter.Connection = CType(revertConnections(Me._purchase_InvoiceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_InvoiceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchase_Invoice_Item_ListTableAdapter) Is Nothing) Then
                    Me._purchase_Invoice_Item_ListTableAdapter.Connection = CType(revertConnections(Me._purchase_Invoice_Item_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_Item_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._receiptTableAdapter) Is Nothing) Then
                    Me._receiptTableAdapter.Connection = CType(revertConnections(Me._receiptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._banksTableAdapter) Is Nothing) Then
                    Me._banksTableAdapter.Connection = CType(revertConnections(Me._banksTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._banksTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._business_BalanceTableAdapter) Is Nothing) Then
                    Me._business_BalanceTableAdapter.Connection = CType(revertConnections(Me._business_BalanceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._business_BalanceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._business_Balance_LedgerTableAdapter) Is Nothing) Then
                    Me._business_Balance_LedgerTableAdapter.Connection = CType(revertConnections(Me._business_Balance_LedgerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._business_Balance_LedgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    Me._loginTableAdapter.Connection = CType(revertConnections(Me._loginTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loginTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblBusinessGroupTableAdapter) Is Nothing) Then
                    Me._tblBusinessGroupTableAdapter.Connection = CType(revertConnections(Me._tblBusinessGroupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBusinessGroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblInventoryTableAdapter) Is Nothing) Then
                    Me._tblInventoryTableAdapter.Connection = CType(revertConnections(Me._tblInventoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblinventoryledgerTableAdapter) Is Nothing) Then
                    Me._tblinventoryledgerTableAdapter.Connection = CType(revertConnections(Me._tblinventoryledgerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblinventoryledgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._item_GroupTableAdapter) Is Nothing) Then
                    Me._item_GroupTableAdapter.Connection = CType(revertConnections(Me._item_GroupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._item_GroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    Me._companyTableAdapter.Connection = CType(revertConnections(Me._companyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bank_Balance_LedgerTableAdapter) Is Nothing) Then
                    Me._bank_Balance_LedgerTableAdapter.Connection = CType(revertConnections(Me._bank_Balance_LedgerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_Balance_LedgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bank_BalanceTableAdapter) Is Nothing) Then
                    Me._bank_BalanceTableAdapter.Connection = CType(revertConnections(Me._bank_BalanceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_BalanceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblrememberTableAdapter) Is Nothing) Then
                    Me._tblrememberTableAdapter.Connection = CType(revertConnections(Me._tblrememberTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblrememberTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._brandTableAdapter) Is Nothing) Then
                    Me._brandTableAdapter.Connection = CType(revertConnections(Me._brandTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._brandTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._product_TypeTableAdapter) Is Nothing) Then
                    Me._product_TypeTableAdapter.Connection = CType(revertConnections(Me._product_TypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._product_TypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tagTableAdapter) Is Nothing) Then
                    Me._tagTableAdapter.Connection = CType(revertConnections(Me._tagTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tagTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._variant_TypeTableAdapter) Is Nothing) Then
                    Me._variant_TypeTableAdapter.Connection = CType(revertConnections(Me._variant_TypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._variant_TypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblOfferTableAdapter) Is Nothing) Then
                    Me._tblOfferTableAdapter.Connection = CType(revertConnections(Me._tblOfferTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblOfferTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._measurementTableAdapter) Is Nothing) Then
                    Me._measurementTableAdapter.Connection = CType(revertConnections(Me._measurementTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._measurementTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._banks1TableAdapter) Is Nothing) Then
                    Me._banks1TableAdapter.Connection = CType(revertConnections(Me._banks1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._banks1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._parkTableAdapter) Is Nothing) Then
                    Me._parkTableAdapter.Connection = CType(revertConnections(Me._parkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._parkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._park_ListTableAdapter) Is Nothing) Then
                    Me._park_ListTableAdapter.Connection = CType(revertConnections(Me._park_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._park_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delivery_ChallanTableAdapter) Is Nothing) Then
                    Me._delivery_ChallanTableAdapter.Connection = CType(revertConnections(Me._delivery_ChallanTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._delivery_ChallanTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delivery_Challan_ListTableAdapter) Is Nothing) Then
                    Me._delivery_Challan_ListTableAdapter.Connection = CType(revertConnections(Me._delivery_Challan_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._delivery_Challan_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    Me._quotationTableAdapter.Connection = CType(revertConnections(Me._quotationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quotationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quotation_ListTableAdapter) Is Nothing) Then
                    Me._quotation_ListTableAdapter.Connection = CType(revertConnections(Me._quotation_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quotation_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchase_Invoice_OrderTableAdapter) Is Nothing) Then
                    Me._purchase_Invoice_OrderTableAdapter.Connection = CType(revertConnections(Me._purchase_Invoice_OrderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_OrderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchase_Invoice_Order_ListTableAdapter) Is Nothing) Then
                    Me._purchase_Invoice_Order_ListTableAdapter.Connection = CType(revertConnections(Me._purchase_Invoice_Order_ListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_Invoice_Order_ListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sale_Invoice_ReturnTableAdapter) Is Nothing) Then
                    Me._sale_Invoice_ReturnTableAdapter.Connection = CType(revertConnections(Me._sale_Invoice_ReturnTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_ReturnTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sale_Invoice_ReturnListTableAdapter) Is Nothing) Then
                    Me._sale_Invoice_ReturnListTableAdapter.Connection = CType(revertConnections(Me._sale_Invoice_ReturnListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sale_Invoice_ReturnListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._master_CategoryTableAdapter) Is Nothing) Then
                    Me._master_CategoryTableAdapter.Connection = CType(revertConnections(Me._master_CategoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._master_CategoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._multi_PriceMasterTableAdapter) Is Nothing) Then
                    Me._multi_PriceMasterTableAdapter.Connection = CType(revertConnections(Me._multi_PriceMasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._multi_PriceMasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._business_CategoryWisePriceListTableAdapter) Is Nothing) Then
                    Me._business_CategoryWisePriceListTableAdapter.Connection = CType(revertConnections(Me._business_CategoryWisePriceListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._business_CategoryWisePriceListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._business_PriceListTableAdapter) Is Nothing) Then
                    Me._business_PriceListTableAdapter.Connection = CType(revertConnections(Me._business_PriceListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._business_PriceListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dayEndProcessTableAdapter) Is Nothing) Then
                    Me._dayEndProcessTableAdapter.Connection = CType(revertConnections(Me._dayEndProcessTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dayEndProcessTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesMan_MasterTableAdapter) Is Nothing) Then
                    Me._salesMan_MasterTableAdapter.Connection = CType(revertConnections(Me._salesMan_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesMan_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._table_MasterTableAdapter) Is Nothing) Then
                    Me._table_MasterTableAdapter.Connection = CType(revertConnections(Me._table_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._table_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._waiter_MasterTableAdapter) Is Nothing) Then
                    Me._waiter_MasterTableAdapter.Connection = CType(revertConnections(Me._waiter_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._waiter_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._captain_MasterTableAdapter) Is Nothing) Then
                    Me._captain_MasterTableAdapter.Connection = CType(revertConnections(Me._captain_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._captain_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._order_TypeTableAdapter) Is Nothing) Then
                    Me._order_TypeTableAdapter.Connection = CType(revertConnections(Me._order_TypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._order_TypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kitchenPrint_MasterTableAdapter) Is Nothing) Then
                    Me._kitchenPrint_MasterTableAdapter.Connection = CType(revertConnections(Me._kitchenPrint_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kitchenPrint_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kot_EntryTableAdapter) Is Nothing) Then
                    Me._kot_EntryTableAdapter.Connection = CType(revertConnections(Me._kot_EntryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kot_EntryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kot_EntryListTableAdapter) Is Nothing) Then
                    Me._kot_EntryListTableAdapter.Connection = CType(revertConnections(Me._kot_EntryListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._kot_EntryListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tableCategory_MasterTableAdapter) Is Nothing) Then
                    Me._tableCategory_MasterTableAdapter.Connection = CType(revertConnections(Me._tableCategory_MasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tableCategory_MasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dataBaseBakup_PathTableAdapter) Is Nothing) Then
                    Me._dataBaseBakup_PathTableAdapter.Connection = CType(revertConnections(Me._dataBaseBakup_PathTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dataBaseBakup_PathTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
    End Class
    
End Namespace
