Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Park_ListDataTable
        Inherits Global.System.Data.TypedTableBase(Of Park_ListRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kot_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKot_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Park_ListRow
            Get
                Return CType(Me.Rows(index),Park_ListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Park_ListRowChanging As Park_ListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Park_ListRowChanged As Park_ListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Park_ListRowDeleting As Park_ListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Park_ListRowDeleted As Park_ListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPark_ListRow(ByVal row As Park_ListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPark_ListRow( _
                    ByVal Item As String,  _
                    ByVal Description As String,  _
                    ByVal Type As String,  _
                    ByVal _HSN_SAC As String,  _
                    ByVal _1_Rate As Double,  _
                    ByVal _1_Discount As Double,  _
                    ByVal Total_Discount As Double,  _
                    ByVal Taxable_Values As Double,  _
                    ByVal CGST As Double,  _
                    ByVal CGST_Amt_ As Double,  _
                    ByVal SGST As Double,  _
                    ByVal SGST_Amt_ As Double,  _
                    ByVal IGST As Double,  _
                    ByVal IGST_Amt_ As Double,  _
                    ByVal CESS As Double,  _
                    ByVal CESS_Amt_ As Double,  _
                    ByVal Total_Amt_ As Double,  _
                    ByVal Invoice_Code As Integer,  _
                    ByVal Company_Code As Integer,  _
                    ByVal Quantity As Double,  _
                    ByVal Saving As Double,  _
                    ByVal weightfrommachine As Boolean,  _
                    ByVal stablerate As Double,  _
                    ByVal posweight As String,  _
                    ByVal mesure As String,  _
                    ByVal GSTDiscount As Double,  _
                    ByVal WithoutGSTRate_New As Double,  _
                    ByVal withoutGSTTotal As Double,  _
                    ByVal B2cTaxable As Double,  _
                    ByVal Salesman_ID As Integer,  _
                    ByVal Kot_No As Integer,  _
                    ByVal Remark As String) As Park_ListRow
            Dim rowPark_ListRow As Park_ListRow = CType(Me.NewRow,Park_ListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Item, Description, Type, _HSN_SAC, _1_Rate, _1_Discount, Total_Discount, Taxable_Values, CGST, CGST_Amt_, SGST, SGST_Amt_, IGST, IGST_Amt_, CESS, CESS_Amt_, Total_Amt_, Invoice_Code, Company_Code, Quantity, Saving, weightfrommachine, stablerate, posweight, mesure, GSTDiscount, WithoutGSTRate_New, withoutGSTTotal, B2cTaxable, Salesman_ID, Kot_No, Remark}
            rowPark_ListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPark_ListRow)
            Return rowPark_ListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As Park_ListRow
            Return CType(Me.Rows.Find(New Object() {id}),Park_ListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Park_ListDataTable = CType(MyBase.Clone,Park_ListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Park_ListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnItem = MyBase.Columns("Item")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnType = MyBase.Columns("Type")
            Me._columnHSN_SAC = MyBase.Columns("HSN/SAC")
            Me._column1_Rate = MyBase.Columns("1/Rate")
            Me._column1_Discount = MyBase.Columns("1/Discount")
            Me.columnTotal_Discount = MyBase.Columns("Total Discount")
            Me.columnTaxable_Values = MyBase.Columns("Taxable Values")
            Me.columnCGST = MyBase.Columns("CGST")
            Me.columnCGST_Amt_ = MyBase.Columns("CGST Amt_")
            Me.columnSGST = MyBase.Columns("SGST")
            Me.columnSGST_Amt_ = MyBase.Columns("SGST Amt_")
            Me.columnIGST = MyBase.Columns("IGST")
            Me.columnIGST_Amt_ = MyBase.Columns("IGST Amt_")
            Me.columnCESS = MyBase.Columns("CESS")
            Me.columnCESS_Amt_ = MyBase.Columns("CESS Amt_")
            Me.columnTotal_Amt_ = MyBase.Columns("Total Amt_")
            Me.columnInvoice_Code = MyBase.Columns("Invoice Code")
            Me.columnCompany_Code = MyBase.Columns("Company Code")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnSaving = MyBase.Columns("Saving")
            Me.columnweightfrommachine = MyBase.Columns("weightfrommachine")
            Me.columnstablerate = MyBase.Columns("stablerate")
            Me.columnposweight = MyBase.Columns("posweight")
            Me.columnmesure = MyBase.Columns("mesure")
            Me.columnGSTDiscount = MyBase.Columns("GSTDiscount")
            Me.columnWithoutGSTRate_New = MyBase.Columns("WithoutGSTRate_New")
            Me.columnwithoutGSTTotal = MyBase.Columns("withoutGSTTotal")
            Me.columnB2cTaxable = MyBase.Columns("B2cTaxable")
            Me.columnSalesman_ID = MyBase.Columns("Salesman_ID")
            Me.columnKot_No = MyBase.Columns("Kot_No")
            Me.columnRemark = MyBase.Columns("Remark")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnItem = New Global.System.Data.DataColumn("Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Item")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ItemColumn")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnItem")
            Me.columnItem.ExtendedProperties.Add("Generator_UserColumnName", "Item")
            MyBase.Columns.Add(Me.columnItem)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me._columnHSN_SAC = New Global.System.Data.DataColumn("HSN/SAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHSN_SAC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHSN_SAC")
            Me._columnHSN_SAC.ExtendedProperties.Add("Generator_UserColumnName", "HSN/SAC")
            MyBase.Columns.Add(Me._columnHSN_SAC)
            Me._column1_Rate = New Global.System.Data.DataColumn("1/Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_Rate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_Rate")
            Me._column1_Rate.ExtendedProperties.Add("Generator_UserColumnName", "1/Rate")
            MyBase.Columns.Add(Me._column1_Rate)
            Me._column1_Discount = New Global.System.Data.DataColumn("1/Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_Discount.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_Discount")
            Me._column1_Discount.ExtendedProperties.Add("Generator_UserColumnName", "1/Discount")
            MyBase.Columns.Add(Me._column1_Discount)
            Me.columnTotal_Discount = New Global.System.Data.DataColumn("Total Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Discount)
            Me.columnTaxable_Values = New Global.System.Data.DataColumn("Taxable Values", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable_Values)
            Me.columnCGST = New Global.System.Data.DataColumn("CGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST)
            Me.columnCGST_Amt_ = New Global.System.Data.DataColumn("CGST Amt_", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST_Amt_)
            Me.columnSGST = New Global.System.Data.DataColumn("SGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST)
            Me.columnSGST_Amt_ = New Global.System.Data.DataColumn("SGST Amt_", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST_Amt_)
            Me.columnIGST = New Global.System.Data.DataColumn("IGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST)
            Me.columnIGST_Amt_ = New Global.System.Data.DataColumn("IGST Amt_", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST_Amt_)
            Me.columnCESS = New Global.System.Data.DataColumn("CESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESS)
            Me.columnCESS_Amt_ = New Global.System.Data.DataColumn("CESS Amt_", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESS_Amt_)
            Me.columnTotal_Amt_ = New Global.System.Data.DataColumn("Total Amt_", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Amt_)
            Me.columnInvoice_Code = New Global.System.Data.DataColumn("Invoice Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Code)
            Me.columnCompany_Code = New Global.System.Data.DataColumn("Company Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Code)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnSaving = New Global.System.Data.DataColumn("Saving", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaving)
            Me.columnweightfrommachine = New Global.System.Data.DataColumn("weightfrommachine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweightfrommachine)
            Me.columnstablerate = New Global.System.Data.DataColumn("stablerate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstablerate)
            Me.columnposweight = New Global.System.Data.DataColumn("posweight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposweight)
            Me.columnmesure = New Global.System.Data.DataColumn("mesure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure)
            Me.columnGSTDiscount = New Global.System.Data.DataColumn("GSTDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDiscount)
            Me.columnWithoutGSTRate_New = New Global.System.Data.DataColumn("WithoutGSTRate_New", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithoutGSTRate_New)
            Me.columnwithoutGSTTotal = New Global.System.Data.DataColumn("withoutGSTTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwithoutGSTTotal)
            Me.columnB2cTaxable = New Global.System.Data.DataColumn("B2cTaxable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2cTaxable)
            Me.columnSalesman_ID = New Global.System.Data.DataColumn("Salesman_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesman_ID)
            Me.columnKot_No = New Global.System.Data.DataColumn("Kot_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKot_No)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnItem.MaxLength = 2147483647
            Me.columnDescription.MaxLength = 2147483647
            Me.columnType.MaxLength = 2147483647
            Me._columnHSN_SAC.MaxLength = 50
            Me.columnposweight.MaxLength = 100
            Me.columnmesure.MaxLength = 100
            Me.columnRemark.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPark_ListRow() As Park_ListRow
            Return CType(Me.NewRow,Park_ListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Park_ListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Park_ListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Park_ListRowChangedEvent) Is Nothing) Then
                RaiseEvent Park_ListRowChanged(Me, New Park_ListRowChangeEvent(CType(e.Row,Park_ListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Park_ListRowChangingEvent) Is Nothing) Then
                RaiseEvent Park_ListRowChanging(Me, New Park_ListRowChangeEvent(CType(e.Row,Park_ListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Park_ListRowDeletedEvent) Is Nothing) Then
                RaiseEvent Park_ListRowDeleted(Me, New Park_ListRowChangeEvent(CType(e.Row,Park_ListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Park_ListRowDeletingEvent) Is Nothing) Then
                RaiseEvent Park_ListRowDeleting(Me, New Park_ListRowChangeEvent(CType(e.Row,Park_ListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePark_ListRow(ByVal row As Park_ListRow)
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
            attribute2.FixedValue = "Park_ListDataTable"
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
    Partial Public Class Delivery_ChallanDataTable
        Inherits Global.System.Data.TypedTableBase(Of Delivery_ChallanRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnChallan_ID As Global.System.Data.DataColumn
        
        Private columnChallan_Date As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnDue_Date As Global.System.Data.DataColumn
        
        Private columnBusiness_Name As Global.System.Data.DataColumn
        
        Private columnBilling_Address As Global.System.Data.DataColumn
        
        Private columnShipping_Address As Global.System.Data.DataColumn
        
        Private columnCompany_Code As Global.System.Data.DataColumn
        
        Private columnAdvance As Global.System.Data.DataColumn
        
        Private columnEco__Ope__GSTTin As Global.System.Data.DataColumn
        
        Private columnEco__Merchant_Id As Global.System.Data.DataColumn
        
        Private columnTotal_Discount As Global.System.Data.DataColumn
        
        Private columnTotal_Taxable As Global.System.Data.DataColumn
        
        Private columnTotal_Tax As Global.System.Data.DataColumn
        
        Private columnTotal_IGST As Global.System.Data.DataColumn
        
        Private columnTotal_SGST As Global.System.Data.DataColumn
        
        Private columnTotal_CGST As Global.System.Data.DataColumn
        
        Private columnTotal_CESS As Global.System.Data.DataColumn
        
        Private columnGrand_Total As Global.System.Data.DataColumn
        
        Private columnGST_Tin As Global.System.Data.DataColumn
        
        Private columnRole As Global.System.Data.DataColumn
        
        Private columnTotal_Invoice As Global.System.Data.DataColumn
        
        Private columnGroup As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnOverAllDiscount As Global.System.Data.DataColumn
        
        Private columnPOSOverAllDiscounnt As Global.System.Data.DataColumn
        
        Private columnPOSfinalpayment As Global.System.Data.DataColumn
        
        Private columnRoundUpValue As Global.System.Data.DataColumn
        
        Private columnGSTRATE As Global.System.Data.DataColumn
        
        Private columnGSTDISCOUNT As Global.System.Data.DataColumn
        
        Private columnUser_ID As Global.System.Data.DataColumn
        
        Private columnCounter_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Delivery_Challan"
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
        Public ReadOnly Property Challan_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChallan_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Challan_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChallan_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Due_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue_Date
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Delivery_ChallanRowChanging As Delivery_ChallanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Delivery_ChallanRowChanged As Delivery_ChallanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Delivery_ChallanRowDeleting As Delivery_ChallanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Delivery_ChallanRowDeleted As Delivery_ChallanRowChangeEventHandler
        
    End Class
    
End Class
