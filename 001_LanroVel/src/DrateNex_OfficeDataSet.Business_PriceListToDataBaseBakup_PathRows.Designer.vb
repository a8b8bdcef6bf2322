Option Strict Off
Option Explicit On

Partial Public Class DrateNex_OfficeDataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Business_PriceListRow
        Inherits Global.System.Data.DataRow
        
        Private tableBusiness_PriceList As Business_PriceListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBusiness_PriceList = CType(Me.Table,Business_PriceListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBusiness_PriceList.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBusiness_PriceList.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceList_CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.PriceList_CategoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList_CategoryID' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.PriceList_CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.Business_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business_ID' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.Business_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.Company_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.Business_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business_Name' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.Business_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceList_CatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_PriceList.PriceList_CatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList_CatName' in table 'Business_PriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_PriceList.PriceList_CatNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DayEndProcessRow
        Inherits Global.System.Data.DataRow
        
        Private tableDayEndProcess As DayEndProcessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDayEndProcess = CType(Me.Table,DayEndProcessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDayEndProcess.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDayEndProcess.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Date]() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Close_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.Close_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Close_Amount' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.Close_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.Diff_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff_Amount' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.Diff_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDayEndProcess.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'DayEndProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayEndProcess.Company_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SalesMan_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesMan_Master As SalesMan_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesMan_Master = CType(Me.Table,SalesMan_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Salesman_ID() As Integer
            Get
                Return CType(Me(Me.tableSalesMan_Master.Salesman_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesMan_Master.Salesman_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saleman_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.Saleman_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saleman_Code' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.Saleman_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saleman_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.Saleman_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saleman_Name' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.Saleman_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moblie_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.Moblie_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moblie_No' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.Moblie_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.Company_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMan_Master.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'SalesMan_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMan_Master.User_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Table_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTable_Master As Table_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTable_Master = CType(Me.Table,Table_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Table_ID() As Integer
            Get
                Return CType(Me(Me.tableTable_Master.Table_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTable_Master.Table_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Table_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Table_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Table_Name' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Table_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capacity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.CapacityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capacity' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Company_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Waiter_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Waiter_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Waiter_ID' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Waiter_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Captain_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Captain_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Captain_ID' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Captain_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Waiter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Waiter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Waiter_Name' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Waiter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Captain_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Captain_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Captain_Name' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Captain_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.Category_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category_ID' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.Category_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableTable_Master.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'Table_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTable_Master.CategoryColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Waiter_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableWaiter_Master As Waiter_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWaiter_Master = CType(Me.Table,Waiter_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Waiter_ID() As Integer
            Get
                Return CType(Me(Me.tableWaiter_Master.Waiter_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableWaiter_Master.Waiter_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Waiter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWaiter_Master.Waiter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Waiter_Name' in table 'Waiter_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaiter_Master.Waiter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaiter_Master.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Waiter_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaiter_Master.Company_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Captain_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCaptain_Master As Captain_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaptain_Master = CType(Me.Table,Captain_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Captain_ID() As Integer
            Get
                Return CType(Me(Me.tableCaptain_Master.Captain_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCaptain_Master.Captain_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Captain_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaptain_Master.Captain_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Captain_Name' in table 'Captain_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaptain_Master.Captain_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCaptain_Master.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Captain_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaptain_Master.Company_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Order_TypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrder_Type As Order_TypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrder_Type = CType(Me.Table,Order_TypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrderType_ID() As Integer
            Get
                Return CType(Me(Me.tableOrder_Type.OrderType_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOrder_Type.OrderType_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ordertype_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Type.Ordertype_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ordertype_name' in table 'Order_Type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Type.Ordertype_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Type.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Order_Type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Type.Company_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KitchenPrint_MasterRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKitchenPrint_Master = CType(Me.Table,KitchenPrint_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_ID() As Integer
            Get
                Return CType(Me(Me.tableKitchenPrint_Master.P_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKitchenPrint_Master.P_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Printer_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitchenPrint_Master.Printer_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer_Name' in table 'KitchenPrint_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitchenPrint_Master.Printer_NameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Kot_EntryListRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.Start_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start_Date' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.Start_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.End_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End_date' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.End_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.CGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST Amt_' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.CGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.SGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST Amt_' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.SGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.IGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST Amt_' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.IGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CESS_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.CESS_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CESS Amt_' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.CESS_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.Total_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Amt_' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.Total_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity_Pending() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.Quantity_PendingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity_Pending' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.Quantity_PendingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status_KotNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKot_EntryList.Status_KotNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status_KotNo' in table 'Kot_EntryList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKot_EntryList.Status_KotNoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KotEntryDetailListRow
        Inherits Global.System.Data.DataRow
        
        Private tableKotEntryDetailList As KotEntryDetailListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKotEntryDetailList = CType(Me.Table,KotEntryDetailListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invoice_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Invoice_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice ID' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Invoice_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Table_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Table_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Table_Name' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Table_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Waiter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Waiter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Waiter_Name' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Waiter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Item_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Item_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Name' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Item_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HSN_SAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList._HSN_SACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSN/SAC' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList._HSN_SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity_New() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Quantity_NewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity_New' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Quantity_NewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KotNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.KotNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KotNo' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.KotNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Total_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Amt_' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Total_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity_Pending() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Quantity_PendingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity_Pending' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Quantity_PendingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Start_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start_Date' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Start_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.End_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End_date' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.End_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kot_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKotEntryDetailList.Kot_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kot_No' in table 'KotEntryDetailList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKotEntryDetailList.Kot_NoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TableCategory_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTableCategory_Master As TableCategory_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTableCategory_Master = CType(Me.Table,TableCategory_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTableCategory_Master.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTableCategory_Master.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTableCategory_Master.Category_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category_Name' in table 'TableCategory_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableCategory_Master.Category_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTableCategory_Master.Company_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_Id' in table 'TableCategory_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTableCategory_Master.Company_IdColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataBaseBakup_PathRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataBaseBakup_Path As DataBaseBakup_PathDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataBaseBakup_Path = CType(Me.Table,DataBaseBakup_PathDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDataBaseBakup_Path.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDataBaseBakup_Path.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Backup_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataBaseBakup_Path.Backup_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backup_Path' in table 'DataBaseBakup_Path' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataBaseBakup_Path.Backup_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDataBaseBakup_Path.Company_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_Id' in table 'DataBaseBakup_Path' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataBaseBakup_Path.Company_IdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
