Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ItemRowChanging As ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ItemRowChanged As ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ItemRowDeleting As ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ItemRowDeleted As ItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddItemRow(ByVal row As ItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddItemRow( _
                    ByVal Item_Name As String,  _
                    ByVal Type As String,  _
                    ByVal _HSN_SAC As String,  _
                    ByVal _HSN_SAC_Detail As String,  _
                    ByVal IGST As Double,  _
                    ByVal SGST As Double,  _
                    ByVal CGST As Double,  _
                    ByVal CESS As Double,  _
                    ByVal _SKU_Barcode As String,  _
                    ByVal Cost As Double,  _
                    ByVal Low_Stock_Alert As Integer,  _
                    ByVal Get_Order_On_Alert As Integer,  _
                    ByVal Selling_Price As Double,  _
                    ByVal Purchase_Price As Double,  _
                    ByVal Measure As String,  _
                    ByVal Discount As Double,  _
                    ByVal Description As String,  _
                    ByVal Company_Code As Integer,  _
                    ByVal ExpireDate As Date,  _
                    ByVal Group As String,  _
                    ByVal Send_SMS_On_Low_Stock As Boolean,  _
                    ByVal Sell_Include_Tax As Boolean,  _
                    ByVal Purchase_Include_Tax As Boolean,  _
                    ByVal Status As Boolean,  _
                    ByVal Product_Type As Integer,  _
                    ByVal Tag As Integer,  _
                    ByVal Brand As Integer,  _
                    ByVal Variant_Type As Integer,  _
                    ByVal Variant_Name As String,  _
                    ByVal Find_Key As Integer,  _
                    ByVal Image() As Byte,  _
                    ByVal Hilight_Tag As Integer,  _
                    ByVal RateEditable As Boolean,  _
                    ByVal AskWeight As Boolean,  _
                    ByVal Weight As Double) As ItemRow
            Dim rowItemRow As ItemRow = CType(Me.NewRow,ItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Item_Name, Type, _HSN_SAC, _HSN_SAC_Detail, IGST, SGST, CGST, CESS, _SKU_Barcode, Cost, Low_Stock_Alert, Get_Order_On_Alert, Selling_Price, Purchase_Price, Measure, Discount, Description, Company_Code, ExpireDate, Group, Send_SMS_On_Low_Stock, Sell_Include_Tax, Purchase_Include_Tax, Status, Product_Type, Tag, Brand, Variant_Type, Variant_Name, Find_Key, Image, Hilight_Tag, RateEditable, AskWeight, Weight}
            rowItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemRow)
            Return rowItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As ItemRow
            Return CType(Me.Rows.Find(New Object() {id}),ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemDataTable = CType(MyBase.Clone,ItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnItem_Name = MyBase.Columns("Item Name")
            Me.columnType = MyBase.Columns("Type")
            Me._columnHSN_SAC = MyBase.Columns("HSN/SAC")
            Me._columnHSN_SAC_Detail = MyBase.Columns("HSN/SAC Detail")
            Me.columnIGST = MyBase.Columns("IGST")
            Me.columnSGST = MyBase.Columns("SGST")
            Me.columnCGST = MyBase.Columns("CGST")
            Me.columnCESS = MyBase.Columns("CESS")
            Me._columnSKU_Barcode = MyBase.Columns("SKU/Barcode")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnLow_Stock_Alert = MyBase.Columns("Low Stock Alert")
            Me.columnGet_Order_On_Alert = MyBase.Columns("Get Order On Alert")
            Me.columnSelling_Price = MyBase.Columns("Selling Price")
            Me.columnPurchase_Price = MyBase.Columns("Purchase Price")
            Me.columnMeasure = MyBase.Columns("Measure")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCompany_Code = MyBase.Columns("Company Code")
            Me.columnExpireDate = MyBase.Columns("ExpireDate")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnSend_SMS_On_Low_Stock = MyBase.Columns("Send SMS On Low Stock")
            Me.columnSell_Include_Tax = MyBase.Columns("Sell Include Tax")
            Me.columnPurchase_Include_Tax = MyBase.Columns("Purchase Include Tax")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnProduct_Type = MyBase.Columns("Product Type")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnVariant_Type = MyBase.Columns("Variant Type")
            Me.columnVariant_Name = MyBase.Columns("Variant Name")
            Me.columnFind_Key = MyBase.Columns("Find Key")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnHilight_Tag = MyBase.Columns("Hilight Tag")
            Me.columnRateEditable = MyBase.Columns("RateEditable")
            Me.columnAskWeight = MyBase.Columns("AskWeight")
            Me.columnWeight = MyBase.Columns("Weight")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnItem_Name = New Global.System.Data.DataColumn("Item Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Name)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me._columnHSN_SAC = New Global.System.Data.DataColumn("HSN/SAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHSN_SAC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHSN_SAC")
            Me._columnHSN_SAC.ExtendedProperties.Add("Generator_UserColumnName", "HSN/SAC")
            MyBase.Columns.Add(Me._columnHSN_SAC)
            Me._columnHSN_SAC_Detail = New Global.System.Data.DataColumn("HSN/SAC Detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHSN_SAC_Detail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHSN_SAC_Detail")
            Me._columnHSN_SAC_Detail.ExtendedProperties.Add("Generator_UserColumnName", "HSN/SAC Detail")
            MyBase.Columns.Add(Me._columnHSN_SAC_Detail)
            Me.columnIGST = New Global.System.Data.DataColumn("IGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST)
            Me.columnSGST = New Global.System.Data.DataColumn("SGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST)
            Me.columnCGST = New Global.System.Data.DataColumn("CGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST)
            Me.columnCESS = New Global.System.Data.DataColumn("CESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESS)
            Me._columnSKU_Barcode = New Global.System.Data.DataColumn("SKU/Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSKU_Barcode.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSKU_Barcode")
            Me._columnSKU_Barcode.ExtendedProperties.Add("Generator_UserColumnName", "SKU/Barcode")
            MyBase.Columns.Add(Me._columnSKU_Barcode)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnLow_Stock_Alert = New Global.System.Data.DataColumn("Low Stock Alert", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLow_Stock_Alert)
            Me.columnGet_Order_On_Alert = New Global.System.Data.DataColumn("Get Order On Alert", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGet_Order_On_Alert)
            Me.columnSelling_Price = New Global.System.Data.DataColumn("Selling Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelling_Price)
            Me.columnPurchase_Price = New Global.System.Data.DataColumn("Purchase Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Price)
            Me.columnMeasure = New Global.System.Data.DataColumn("Measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasure)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCompany_Code = New Global.System.Data.DataColumn("Company Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Code)
            Me.columnExpireDate = New Global.System.Data.DataColumn("ExpireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpireDate)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnSend_SMS_On_Low_Stock = New Global.System.Data.DataColumn("Send SMS On Low Stock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSend_SMS_On_Low_Stock)
            Me.columnSell_Include_Tax = New Global.System.Data.DataColumn("Sell Include Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSell_Include_Tax)
            Me.columnPurchase_Include_Tax = New Global.System.Data.DataColumn("Purchase Include Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Include_Tax)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnProduct_Type = New Global.System.Data.DataColumn("Product Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Type)
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnVariant_Type = New Global.System.Data.DataColumn("Variant Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariant_Type)
            Me.columnVariant_Name = New Global.System.Data.DataColumn("Variant Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariant_Name)
            Me.columnFind_Key = New Global.System.Data.DataColumn("Find Key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFind_Key)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnHilight_Tag = New Global.System.Data.DataColumn("Hilight Tag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHilight_Tag)
            Me.columnRateEditable = New Global.System.Data.DataColumn("RateEditable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateEditable)
            Me.columnAskWeight = New Global.System.Data.DataColumn("AskWeight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAskWeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnItem_Name.MaxLength = 2147483647
            Me.columnType.MaxLength = 50
            Me._columnHSN_SAC.MaxLength = 50
            Me._columnHSN_SAC_Detail.MaxLength = 2147483647
            Me._columnSKU_Barcode.MaxLength = 2147483647
            Me.columnMeasure.MaxLength = 50
            Me.columnDescription.MaxLength = 2147483647
            Me.columnGroup.MaxLength = 100
            Me.columnVariant_Name.MaxLength = 255
            Me.ExtendedProperties.Add("Generator_RowClassName", "ItemRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "ItemRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "ItemRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "ItemDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "Item")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableItem")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Item")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewItemRow() As ItemRow
            Return CType(Me.NewRow,ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemRowChanged(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemRowChanging(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemRowDeleted(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemRowDeleting(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveItemRow(ByVal row As ItemRow)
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
            attribute2.FixedValue = "ItemDataTable"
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
    Partial Public Class Sale_Invoice_Item_ListDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sale_Invoice_Item_ListRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnItem As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private _columnHSN_SAC As Global.System.Data.DataColumn
        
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
        
        Private columnInvoice_Code As Global.System.Data.DataColumn
        
        Private columnCompany_Code As Global.System.Data.DataColumn
        
        Private columnweightfrommachine As Global.System.Data.DataColumn
        
        Private columnstablerate As Global.System.Data.DataColumn
        
        Private columnposweight As Global.System.Data.DataColumn
        
        Private columnmesure As Global.System.Data.DataColumn
        
        Private columnsaving As Global.System.Data.DataColumn
        
        Private columnGSTDiscount As Global.System.Data.DataColumn
        
        Private columnWithoutGSTRate_New As Global.System.Data.DataColumn
        
        Private columnwithoutGSTTotal As Global.System.Data.DataColumn
        
        Private columnB2cTaxable As Global.System.Data.DataColumn
        
        Private columnLast_Quantity As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSalesman_ID As Global.System.Data.DataColumn
        
        Private columnKot_No As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnParkId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sale Invoice Item List"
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
        
    End Class
    
End Class
