Option Strict Off
Option Explicit On

Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Delivery_ChallanRow
        Inherits Global.System.Data.DataRow
        
        Private tableDelivery_Challan As Delivery_ChallanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shipping_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Shipping_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shipping Address' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Shipping_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Company_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Code' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Company_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Advance() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.AdvanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Advance' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.AdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Ope__GSTTin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Eco__Ope__GSTTinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Ope_ GSTTin' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Eco__Ope__GSTTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eco__Merchant_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Eco__Merchant_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eco_ Merchant Id' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Eco__Merchant_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Discount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Discount' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Taxable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_TaxableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Taxable' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Tax' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_IGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_IGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total IGST' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_IGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_SGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_SGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total SGST' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_SGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_CGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CGST' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_CGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_CESS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_CESSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total CESS' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_CESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grand_Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Grand_TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grand Total' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Grand_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GST_Tin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.GST_TinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST Tin' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.GST_TinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.RoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Role' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Invoice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Total_InvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Invoice' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Total_InvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Group() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.GroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Month' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverAllDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.OverAllDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverAllDiscount' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.OverAllDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSOverAllDiscounnt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.POSOverAllDiscounntColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSOverAllDiscounnt' in table 'Delivery_Challan' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.POSOverAllDiscounntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSfinalpayment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.POSfinalpaymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSfinalpayment' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.POSfinalpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundUpValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.RoundUpValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundUpValue' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.RoundUpValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSTRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.GSTRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRATE' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.GSTRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSTDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.GSTDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTDISCOUNT' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.GSTDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.User_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_ID' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Counter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelivery_Challan.Counter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter_Name' in table 'Delivery_Challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelivery_Challan.Counter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChallan_IDNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Challan_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChallan_IDNull()
            Me(Me.tableDelivery_Challan.Challan_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChallan_DateNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Challan_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChallan_DateNull()
            Me(Me.tableDelivery_Challan.Challan_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReferenceNull()
            Me(Me.tableDelivery_Challan.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDue_DateNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Due_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDue_DateNull()
            Me(Me.tableDelivery_Challan.Due_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBusiness_NameNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Business_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBusiness_NameNull()
            Me(Me.tableDelivery_Challan.Business_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilling_AddressNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Billing_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilling_AddressNull()
            Me(Me.tableDelivery_Challan.Billing_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShipping_AddressNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Shipping_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShipping_AddressNull()
            Me(Me.tableDelivery_Challan.Shipping_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompany_CodeNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Company_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompany_CodeNull()
            Me(Me.tableDelivery_Challan.Company_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.AdvanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdvanceNull()
            Me(Me.tableDelivery_Challan.AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEco__Ope__GSTTinNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Eco__Ope__GSTTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEco__Ope__GSTTinNull()
            Me(Me.tableDelivery_Challan.Eco__Ope__GSTTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEco__Merchant_IdNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Eco__Merchant_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEco__Merchant_IdNull()
            Me(Me.tableDelivery_Challan.Eco__Merchant_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotal_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableDelivery_Challan.Total_DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotal_DiscountNull()
            Me(Me.tableDelivery_Challan.Total_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
