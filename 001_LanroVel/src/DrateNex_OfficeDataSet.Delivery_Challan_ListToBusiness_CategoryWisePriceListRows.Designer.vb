Option Strict Off
Option Explicit On

Partial Public Class DrateNex_OfficeDataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Delivery_Challan_ListRow
        Inherits Global.System.Data.DataRow
        
        Private tableDelivery_Challan_List As Delivery_Challan_ListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDelivery_Challan_List = CType(Me.Table,Delivery_Challan_ListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableDelivery_Challan_List.idColumn),Integer)
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HSN_SAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List._HSN_SACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSN/SAC' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List._HSN_SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1_Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List._1_RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/Rate' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List._1_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List._1_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/Discount' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List._1_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Total_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Discount' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Total_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taxable_Values() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Taxable_ValuesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable Values' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Taxable_ValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.CGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.CGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.CGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST Amt_' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.CGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.SGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.SGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.SGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST Amt_' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.SGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.IGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.IGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.IGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST Amt_' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.IGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CESS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.CESSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CESS' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.CESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CESS_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.CESS_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CESS Amt_' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.CESS_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Total_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Amt_' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Total_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Challan_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Challan_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Challan ID' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Challan_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Company_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.Last_QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Quantity' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.Last_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property weightfrommachine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.weightfrommachineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weightfrommachine' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.weightfrommachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stablerate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.stablerateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stablerate' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.stablerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property posweight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.posweightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'posweight' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.posweightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mesure() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.mesureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mesure' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.mesureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saving() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.savingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saving' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.savingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSTDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.GSTDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTDiscount' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.GSTDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithoutGSTRate_New() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.WithoutGSTRate_NewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithoutGSTRate_New' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.WithoutGSTRate_NewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property withoutGSTTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.withoutGSTTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'withoutGSTTotal' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.withoutGSTTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2cTaxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan_List.B2cTaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2cTaxable' in table 'Delivery_Challan_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan_List.B2cTaxableColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QuotationRow
        Inherits Global.System.Data.DataRow
        
        Private tableQuotation As QuotationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuotation = CType(Me.Table,QuotationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableQuotation.idColumn),Integer)
            End Get
            Set
                Me(Me.tableQuotation.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quotation_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Quotation_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quotation ID' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Quotation_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Business_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business Name' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Business_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billing_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Billing_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billing Address' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Billing_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shipping_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Shipping_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipping Address' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Shipping_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Company_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Advance() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.AdvanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Advance' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.AdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Ope__GSTTin() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Eco__Ope__GSTTinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Ope_ GSTTin' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Eco__Ope__GSTTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Merchant_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Eco__Merchant_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Merchant Id' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Eco__Merchant_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Discount' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Taxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_TaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Taxable' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Tax' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_IGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_IGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total IGST' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_IGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_SGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_SGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total SGST' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_SGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_CGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CGST' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_CGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CESS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_CESSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CESS' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_CESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grand_Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Grand_TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grand Total' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Grand_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GST_Tin() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.GST_TinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST Tin' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.GST_TinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.RoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Role' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Invoice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Total_InvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Invoice' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Total_InvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Group]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.GroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Month' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverAllDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.OverAllDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverAllDiscount' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.OverAllDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSfinalpayment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.POSfinalpaymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSfinalpayment' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.POSfinalpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundUpValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.RoundUpValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundUpValue' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.RoundUpValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'Quotation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation.Counter_NameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Quotation_ListRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuotation_List = CType(Me.Table,Quotation_ListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableQuotation_List.idColumn),Integer)
            End Get
            Set
                Me(Me.tableQuotation_List.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HSN_SAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List._HSN_SACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSN/SAC' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List._HSN_SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1_Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List._1_RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/Rate' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List._1_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List._1_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/Discount' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List._1_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Total_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Discount' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Total_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taxable_Values() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Taxable_ValuesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable Values' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Taxable_ValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.CGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.CGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.CGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST Amt_' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.CGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.SGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.SGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.SGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST Amt_' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.SGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.IGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.IGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGST_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.IGST_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST Amt_' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.IGST_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CESS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.CESSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CESS' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.CESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CESS_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.CESS_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CESS Amt_' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.CESS_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Amt_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Total_Amt_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Amt_' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Total_Amt_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quotation_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Quotation_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quotation ID' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Quotation_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Company_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Last_QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Quantity' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Last_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property weightfrommachine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.weightfrommachineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weightfrommachine' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.weightfrommachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stablerate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.stablerateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stablerate' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.stablerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property posweight() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.posweightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'posweight' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.posweightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mesure() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.mesureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mesure' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.mesureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saving() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.savingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saving' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.savingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSTDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.GSTDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTDiscount' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.GSTDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithoutGSTRate_New() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.WithoutGSTRate_NewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithoutGSTRate_New' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.WithoutGSTRate_NewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property withoutGSTTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.withoutGSTTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'withoutGSTTotal' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.withoutGSTTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2cTaxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.B2cTaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2cTaxable' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.B2cTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Salesman_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Salesman_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salesman_ID' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Salesman_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invoice_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQuotation_List.Invoice_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice Code' in table 'Quotation_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuotation_List.Invoice_CodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Purchase_Invoice_Order_ListRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchase_Invoice_Order_List.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'Purchase_Invoice_Order_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchase_Invoice_Order_List.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Order_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchase_Invoice_Order_List.Order_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Order_Id' in table 'Purchase_Invoice_Order_List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchase_Invoice_Order_List.Order_IdColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Sale_Invoice_ReturnRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSale_Invoice_Return = CType(Me.Table,Sale_Invoice_ReturnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableSale_Invoice_Return.idColumn),Integer)
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invoice_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Invoice_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice ID' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Invoice_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invoice_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Invoice_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice Date' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Invoice_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Business_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business Name' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Business_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billing_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Billing_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billing Address' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Billing_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shipping_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Shipping_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipping Address' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Shipping_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Company_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Advance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.AdvanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Advance' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.AdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Ope__GSTTin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Eco__Ope__GSTTinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Ope_ GSTTin' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Eco__Ope__GSTTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Merchant_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Eco__Merchant_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Merchant Id' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Eco__Merchant_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Invoice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_InvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Invoice' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_InvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Discount' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Taxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_TaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Taxable' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Tax' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_IGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_IGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total IGST' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_IGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_SGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_SGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total SGST' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_SGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_CGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CGST' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_CGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CESS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Total_CESSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CESS' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Total_CESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grand_Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Grand_TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grand Total' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Grand_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GST_Tin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.GST_TinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST Tin' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.GST_TinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.RoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Role' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Group]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.GroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Month' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverAllDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.OverAllDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverAllDiscount' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.OverAllDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSfinalpayment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.POSfinalpaymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSfinalpayment' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.POSfinalpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundUpValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.RoundUpValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundUpValue' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.RoundUpValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_Return.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'Sale_Invoice_Return' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_Return.User_IDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Sale_Invoice_ReturnListRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_ReturnList.ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item' in table 'Sale_Invoice_ReturnList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_ReturnList.ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property withoutGSTTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_ReturnList.withoutGSTTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'withoutGSTTotal' in table 'Sale_Invoice_ReturnList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_ReturnList.withoutGSTTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2cTaxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_ReturnList.B2cTaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2cTaxable' in table 'Sale_Invoice_ReturnList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_ReturnList.B2cTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_ReturnList.Last_QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Quantity' in table 'Sale_Invoice_ReturnList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_ReturnList.Last_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSale_Invoice_ReturnList.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Sale_Invoice_ReturnList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSale_Invoice_ReturnList.QuantityColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Master_CategoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaster_Category As Master_CategoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaster_Category = CType(Me.Table,Master_CategoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableMaster_Category.idColumn),Integer)
            End Get
            Set
                Me(Me.tableMaster_Category.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Master_Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Category.Master_CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Master Category' in table 'Master Category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Category.Master_CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Category.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Master Category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Category.Company_CodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Multi_PriceMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableMulti_PriceMaster As Multi_PriceMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMulti_PriceMaster = CType(Me.Table,Multi_PriceMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMulti_PriceMaster.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Item_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Item_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item_ID' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Item_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Category_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category_ID' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Category_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Category_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category_Name' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Category_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compny_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Compny_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compny_ID' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Compny_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HSN_SAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster._HSN_SACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSN/SAC' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster._HSN_SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selling_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Selling_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Selling Price' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Selling_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sell_Include_Tax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.Sell_Include_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sell Include Tax' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.Sell_Include_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Different() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.DifferentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Different' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.DifferentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Per() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMulti_PriceMaster.PerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Per' in table 'Multi_PriceMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMulti_PriceMaster.PerColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Business_CategoryWisePriceListRow
        Inherits Global.System.Data.DataRow
        
        Private tableBusiness_CategoryWisePriceList As Business_CategoryWisePriceListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBusiness_CategoryWisePriceList = CType(Me.Table,Business_CategoryWisePriceListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBusiness_CategoryWisePriceList.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceList_CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.PriceList_CategoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList_CategoryID' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.PriceList_CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.Company_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company_ID' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.Company_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.Business_CategoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business_CategoryID' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.Business_CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Business_CatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.Business_CatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business_CatName' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.Business_CatNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceList_CatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusiness_CategoryWisePriceList.PriceList_CatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList_CatName' in table 'Business_CategoryWisePriceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusiness_CategoryWisePriceList.PriceList_CatNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
