Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QuotationDataTable
        Inherits Global.System.Data.TypedTableBase(Of QuotationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQuotationRow(ByVal row As QuotationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQuotationRow( _
                    ByVal Quotation_ID As String,  _
                    ByVal Quotation_Date As Date,  _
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
                    ByVal Counter_Name As String) As QuotationRow
            Dim rowQuotationRow As QuotationRow = CType(Me.NewRow,QuotationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Quotation_ID, Quotation_Date, Reference, Due_Date, Business_Name, Billing_Address, Shipping_Address, Company_Code, Advance, Eco__Ope__GSTTin, Eco__Merchant_Id, Total_Discount, Total_Taxable, Total_Tax, Total_IGST, Total_SGST, Total_CGST, Total_CESS, Grand_Total, GST_Tin, Role, Total_Invoice, Group, Month, Year, OverAllDiscount, POSOverAllDiscounnt, POSfinalpayment, RoundUpValue, GSTRATE, GSTDISCOUNT, User_ID, Counter_Name}
            rowQuotationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQuotationRow)
            Return rowQuotationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As QuotationRow
            Return CType(Me.Rows.Find(New Object() {id}),QuotationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QuotationDataTable = CType(MyBase.Clone,QuotationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QuotationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnQuotation_ID = MyBase.Columns("Quotation ID")
            Me.columnQuotation_Date = MyBase.Columns("Quotation Date")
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
            Me.columnQuotation_ID = New Global.System.Data.DataColumn("Quotation ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotation_ID)
            Me.columnQuotation_Date = New Global.System.Data.DataColumn("Quotation Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotation_Date)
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
            Me.columnQuotation_ID.MaxLength = 50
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
        Public Function NewQuotationRow() As QuotationRow
            Return CType(Me.NewRow,QuotationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuotationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuotationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QuotationRowChanged(Me, New QuotationRowChangeEvent(CType(e.Row,QuotationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QuotationRowChanging(Me, New QuotationRowChangeEvent(CType(e.Row,QuotationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QuotationRowDeleted(Me, New QuotationRowChangeEvent(CType(e.Row,QuotationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QuotationRowDeleting(Me, New QuotationRowChangeEvent(CType(e.Row,QuotationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQuotationRow(ByVal row As QuotationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DrateNex_OfficeDataSet = New DrateNex_OfficeDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QuotationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Quotation_ListDataTable
        Inherits Global.System.Data.TypedTableBase(Of Quotation_ListRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnItem As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private _columnHSN_SAC As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private _column1_Rate As Global.System.Data.DataColumn
        
        Private _column1_Discount As Global.System.Data.DataColumn
        
        Private columnTotal_Discount As Global.System.Data.DataColumn
        
        Private columnTaxable_Values As Global.System.Data.DataColumn
        
        Private columnCGST As Global.System.Data.DataColumn
        
        Private columnCGST_Amt_ As Global.System.Data.DataColumn
        
        Private columnSGST As Global.System.Data.DataColumn
        
        Private columnSGST_Amt_ As Global.System.Data.DataColumn
        
        Private columnIGST As Global.System.Data.DataColumn
        
        Private columnIGST_Amt_ As Global.System.Data.DataColumn
        
        Private columnCESS As Global.System.Data.DataColumn
        
        Private columnCESS_Amt_ As Global.System.Data.DataColumn
        
        Private columnTotal_Amt_ As Global.System.Data.DataColumn
        
        Private columnQuotation_ID As Global.System.Data.DataColumn
        
        Private columnCompany_Code As Global.System.Data.DataColumn
        
        Private columnLast_Quantity As Global.System.Data.DataColumn
        
        Private columnweightfrommachine As Global.System.Data.DataColumn
        
        Private columnstablerate As Global.System.Data.DataColumn
        
        Private columnposweight As Global.System.Data.DataColumn
        
        Private columnmesure As Global.System.Data.DataColumn
        
        Private columnsaving As Global.System.Data.DataColumn
        
        Private columnGSTDiscount As Global.System.Data.DataColumn
        
        Private columnWithoutGSTRate_New As Global.System.Data.DataColumn
        
        Private columnwithoutGSTTotal As Global.System.Data.DataColumn
        
        Private columnB2cTaxable As Global.System.Data.DataColumn
        
        Private columnSalesman_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Quotation_List"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HSN_SACColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHSN_SAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column1_Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Discount
            End Get
        End Property
        
    End Class
    
End Class
