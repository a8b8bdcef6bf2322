Option Strict Off
Option Explicit On

Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Delivery_ChallanDataTable
        Inherits Global.System.Data.TypedTableBase(Of Delivery_ChallanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Business_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiness_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Billing_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilling_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shipping_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipping_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Company_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Eco__Ope__GSTTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEco__Ope__GSTTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Eco__Merchant_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEco__Merchant_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Taxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_IGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_SGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_SGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_CGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_CGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_CESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_CESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Grand_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrand_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GST_TinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST_Tin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_InvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Invoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OverAllDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverAllDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSOverAllDiscounntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSOverAllDiscounnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSfinalpaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSfinalpayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoundUpValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundUpValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GSTRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GSTDISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Counter_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Delivery_ChallanRow
            Get
                Return CType(Me.Rows(index),Delivery_ChallanRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDelivery_ChallanRow(ByVal row As Delivery_ChallanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDelivery_ChallanRow( _
                    ByVal Challan_ID As String,  _
                    ByVal Challan_Date As Date,  _
                    ByVal Reference As String,  _
                    ByVal Due_Date As Date,  _
                    ByVal Business_Name As String,  _
                    ByVal Billing_Address As String,  _
                    ByVal Shipping_Address As String,  _
                    ByVal Company_Code As Integer,  _
                    ByVal Advance As String,  _
                    ByVal Eco__Ope__GSTTin As String,  _
                    ByVal Eco__Merchant_Id As String,  _
                    ByVal Total_Discount As Double,  _
                    ByVal Total_Taxable As Double,  _
                    ByVal Total_Tax As Double,  _
                    ByVal Total_IGST As Double,  _
                    ByVal Total_SGST As Double,  _
                    ByVal Total_CGST As Double,  _
                    ByVal Total_CESS As Double,  _
                    ByVal Grand_Total As Double,  _
                    ByVal GST_Tin As String,  _
                    ByVal Role As String,  _
                    ByVal Total_Invoice As Double,  _
                    ByVal Group As Integer,  _
                    ByVal Month As String,  _
                    ByVal Year As Integer,  _
                    ByVal OverAllDiscount As Double,  _
                    ByVal POSOverAllDiscounnt As Double,  _
                    ByVal POSfinalpayment As Double,  _
                    ByVal RoundUpValue As Integer,  _
                    ByVal GSTRATE As Double,  _
                    ByVal GSTDISCOUNT As Double,  _
                    ByVal User_ID As Integer,  _
                    ByVal Counter_Name As String) As Delivery_ChallanRow
            Dim rowDelivery_ChallanRow As Delivery_ChallanRow = CType(Me.NewRow,Delivery_ChallanRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Challan_ID, Challan_Date, Reference, Due_Date, Business_Name, Billing_Address, Shipping_Address, Company_Code, Advance, Eco__Ope__GSTTin, Eco__Merchant_Id, Total_Discount, Total_Taxable, Total_Tax, Total_IGST, Total_SGST, Total_CGST, Total_CESS, Grand_Total, GST_Tin, Role, Total_Invoice, Group, Month, Year, OverAllDiscount, POSOverAllDiscounnt, POSfinalpayment, RoundUpValue, GSTRATE, GSTDISCOUNT, User_ID, Counter_Name}
            rowDelivery_ChallanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDelivery_ChallanRow)
            Return rowDelivery_ChallanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As Delivery_ChallanRow
            Return CType(Me.Rows.Find(New Object() {id}),Delivery_ChallanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Delivery_ChallanDataTable = CType(MyBase.Clone,Delivery_ChallanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Delivery_ChallanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnChallan_ID = MyBase.Columns("Challan ID")
            Me.columnChallan_Date = MyBase.Columns("Challan Date")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnDue_Date = MyBase.Columns("Due Date")
            Me.columnBusiness_Name = MyBase.Columns("Business Name")
            Me.columnBilling_Address = MyBase.Columns("Billing Address")
            Me.columnShipping_Address = MyBase.Columns("Shipping Address")
            Me.columnCompany_Code = MyBase.Columns("Company Code")
            Me.columnAdvance = MyBase.Columns("Advance")
            Me.columnEco__Ope__GSTTin = MyBase.Columns("Eco_ Ope_ GSTTin")
            Me.columnEco__Merchant_Id = MyBase.Columns("Eco_ Merchant Id")
            Me.columnTotal_Discount = MyBase.Columns("Total Discount")
            Me.columnTotal_Taxable = MyBase.Columns("Total Taxable")
            Me.columnTotal_Tax = MyBase.Columns("Total Tax")
            Me.columnTotal_IGST = MyBase.Columns("Total IGST")
            Me.columnTotal_SGST = MyBase.Columns("Total SGST")
            Me.columnTotal_CGST = MyBase.Columns("Total CGST")
            Me.columnTotal_CESS = MyBase.Columns("Total CESS")
            Me.columnGrand_Total = MyBase.Columns("Grand Total")
            Me.columnGST_Tin = MyBase.Columns("GST Tin")
            Me.columnRole = MyBase.Columns("Role")
            Me.columnTotal_Invoice = MyBase.Columns("Total Invoice")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnOverAllDiscount = MyBase.Columns("OverAllDiscount")
            Me.columnPOSOverAllDiscounnt = MyBase.Columns("POSOverAllDiscounnt")
            Me.columnPOSfinalpayment = MyBase.Columns("POSfinalpayment")
            Me.columnRoundUpValue = MyBase.Columns("RoundUpValue")
            Me.columnGSTRATE = MyBase.Columns("GSTRATE")
            Me.columnGSTDISCOUNT = MyBase.Columns("GSTDISCOUNT")
            Me.columnUser_ID = MyBase.Columns("User_ID")
            Me.columnCounter_Name = MyBase.Columns("Counter_Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnChallan_ID = New Global.System.Data.DataColumn("Challan ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallan_ID)
            Me.columnChallan_Date = New Global.System.Data.DataColumn("Challan Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallan_Date)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnDue_Date = New Global.System.Data.DataColumn("Due Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue_Date)
            Me.columnBusiness_Name = New Global.System.Data.DataColumn("Business Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiness_Name)
            Me.columnBilling_Address = New Global.System.Data.DataColumn("Billing Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilling_Address)
            Me.columnShipping_Address = New Global.System.Data.DataColumn("Shipping Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipping_Address)
            Me.columnCompany_Code = New Global.System.Data.DataColumn("Company Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Code)
            Me.columnAdvance = New Global.System.Data.DataColumn("Advance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvance)
            Me.columnEco__Ope__GSTTin = New Global.System.Data.DataColumn("Eco_ Ope_ GSTTin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEco__Ope__GSTTin)
            Me.columnEco__Merchant_Id = New Global.System.Data.DataColumn("Eco_ Merchant Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEco__Merchant_Id)
            Me.columnTotal_Discount = New Global.System.Data.DataColumn("Total Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Discount)
            Me.columnTotal_Taxable = New Global.System.Data.DataColumn("Total Taxable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Taxable)
            Me.columnTotal_Tax = New Global.System.Data.DataColumn("Total Tax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Tax)
            Me.columnTotal_IGST = New Global.System.Data.DataColumn("Total IGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IGST)
            Me.columnTotal_SGST = New Global.System.Data.DataColumn("Total SGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_SGST)
            Me.columnTotal_CGST = New Global.System.Data.DataColumn("Total CGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_CGST)
            Me.columnTotal_CESS = New Global.System.Data.DataColumn("Total CESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_CESS)
            Me.columnGrand_Total = New Global.System.Data.DataColumn("Grand Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrand_Total)
            Me.columnGST_Tin = New Global.System.Data.DataColumn("GST Tin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_Tin)
            Me.columnRole = New Global.System.Data.DataColumn("Role", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRole)
            Me.columnTotal_Invoice = New Global.System.Data.DataColumn("Total Invoice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Invoice)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnOverAllDiscount = New Global.System.Data.DataColumn("OverAllDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverAllDiscount)
            Me.columnPOSOverAllDiscounnt = New Global.System.Data.DataColumn("POSOverAllDiscounnt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSOverAllDiscounnt)
            Me.columnPOSfinalpayment = New Global.System.Data.DataColumn("POSfinalpayment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSfinalpayment)
            Me.columnRoundUpValue = New Global.System.Data.DataColumn("RoundUpValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundUpValue)
            Me.columnGSTRATE = New Global.System.Data.DataColumn("GSTRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRATE)
            Me.columnGSTDISCOUNT = New Global.System.Data.DataColumn("GSTDISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDISCOUNT)
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "User_ID")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "User_IDColumn")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUser_ID")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_UserColumnName", "User_ID")
            MyBase.Columns.Add(Me.columnUser_ID)
            Me.columnCounter_Name = New Global.System.Data.DataColumn("Counter_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnChallan_ID.MaxLength = 50
            Me.columnReference.MaxLength = 50
            Me.columnBusiness_Name.MaxLength = 2147483647
            Me.columnBilling_Address.MaxLength = 2147483647
            Me.columnShipping_Address.MaxLength = 2147483647
            Me.columnAdvance.MaxLength = 50
            Me.columnEco__Ope__GSTTin.Caption = "Eco. Ope. GSTTin"
            Me.columnEco__Ope__GSTTin.MaxLength = 2147483647
            Me.columnEco__Merchant_Id.Caption = "Eco. Merchant Id"
            Me.columnEco__Merchant_Id.MaxLength = 2147483647
            Me.columnGST_Tin.MaxLength = 50
            Me.columnRole.MaxLength = 50
            Me.columnMonth.MaxLength = 50
            Me.columnCounter_Name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDelivery_ChallanRow() As Delivery_ChallanRow
            Return CType(Me.NewRow,Delivery_ChallanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Delivery_ChallanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Delivery_ChallanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Delivery_ChallanRowChangedEvent) Is Nothing) Then
                RaiseEvent Delivery_ChallanRowChanged(Me, New Delivery_ChallanRowChangeEvent(CType(e.Row,Delivery_ChallanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Delivery_ChallanRowChangingEvent) Is Nothing) Then
                RaiseEvent Delivery_ChallanRowChanging(Me, New Delivery_ChallanRowChangeEvent(CType(e.Row,Delivery_ChallanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Delivery_ChallanRowDeletedEvent) Is Nothing) Then
                RaiseEvent Delivery_ChallanRowDeleted(Me, New Delivery_ChallanRowChangeEvent(CType(e.Row,Delivery_ChallanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Delivery_ChallanRowDeletingEvent) Is Nothing) Then
                RaiseEvent Delivery_ChallanRowDeleting(Me, New Delivery_ChallanRowChangeEvent(CType(e.Row,Delivery_ChallanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDelivery_ChallanRow(ByVal row As Delivery_ChallanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
