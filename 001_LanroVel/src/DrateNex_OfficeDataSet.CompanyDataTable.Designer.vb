Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Company_GST_TinColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCompany_GST_Tin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pan_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPan_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Tearm_ConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTearm_Condition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMSURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMSResponseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSResponse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Send_Invoice_Copy_To_MeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSend_Invoice_Copy_To_Me
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Sale_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Sale_Prefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Sale_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Sale_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Receipt_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Receipt_Prefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Receipt_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Receipt_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Expense_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Expense_Prefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property New_Expense_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Expense_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Invoice_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveBakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveBak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Park_perfixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPark_perfix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Park_LastIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPark_LastID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeliveryChallnLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryChallnLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DelivryChallan_PerfixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelivryChallan_Perfix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qt_PerfixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQt_Perfix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qt_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQt_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alter_SMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlter_SMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alert_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlert_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kot_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKot_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPaid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyRow
            Get
                Return CType(Me.Rows(index),CompanyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyRowChanging As CompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyRowChanged As CompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyRowDeleting As CompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyRowDeleted As CompanyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCompanyRow( _
                    ByVal CompanyName As String,  _
                    ByVal CompanyAddress As String,  _
                    ByVal _Company_GST_Tin As String,  _
                    ByVal Pan_No As String,  _
                    ByVal CompanyState As String,  _
                    ByVal Phone As String,  _
                    ByVal _Tearm_Condition As String,  _
                    ByVal Notes As String,  _
                    ByVal ExtraLine As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal From As String,  _
                    ByVal EmailPassword As String,  _
                    ByVal EmailDisplayName As String,  _
                    ByVal EmailHost As String,  _
                    ByVal SMSURL As String,  _
                    ByVal SMSResponse As String,  _
                    ByVal _date As Date,  _
                    ByVal Send_Invoice_Copy_To_Me As Boolean,  _
                    ByVal New_Sale_Prefix As String,  _
                    ByVal New_Sale_Last As Integer,  _
                    ByVal New_Receipt_Prefix As String,  _
                    ByVal New_Receipt_Last As Integer,  _
                    ByVal New_Expense_Prefix As String,  _
                    ByVal New_Expense_Last As Integer,  _
                    ByVal Invoice_Length As Integer,  _
                    ByVal ActiveBank As Integer,  _
                    ByVal ActiveBak As Integer,  _
                    ByVal Park_perfix As String,  _
                    ByVal Park_LastID As Integer,  _
                    ByVal DeliveryChallnLast As Integer,  _
                    ByVal DelivryChallan_Perfix As String,  _
                    ByVal Qt_Perfix As String,  _
                    ByVal Qt_Last As Integer,  _
                    ByVal Alter_SMS As String,  _
                    ByVal Alert_Email As String,  _
                    ByVal Kot_No As Integer,  _
                    ByVal GstPer As Double,  _
                    ByVal IsPaid As Boolean) As CompanyRow
            Dim rowCompanyRow As CompanyRow = CType(Me.NewRow,CompanyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CompanyName, CompanyAddress, _Company_GST_Tin, Pan_No, CompanyState, Phone, _Tearm_Condition, Notes, ExtraLine, Logo, From, EmailPassword, EmailDisplayName, EmailHost, SMSURL, SMSResponse, _date, Send_Invoice_Copy_To_Me, New_Sale_Prefix, New_Sale_Last, New_Receipt_Prefix, New_Receipt_Last, New_Expense_Prefix, New_Expense_Last, Invoice_Length, ActiveBank, ActiveBak, Park_perfix, Park_LastID, DeliveryChallnLast, DelivryChallan_Perfix, Qt_Perfix, Qt_Last, Alter_SMS, Alert_Email, Kot_No, GstPer, IsPaid}
            rowCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompanyRow)
            Return rowCompanyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As CompanyRow
            Return CType(Me.Rows.Find(New Object() {id}),CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyAddress = MyBase.Columns("CompanyAddress")
            Me._columnCompany_GST_Tin = MyBase.Columns("Company GST-Tin")
            Me.columnPan_No = MyBase.Columns("Pan No")
            Me.columnCompanyState = MyBase.Columns("CompanyState")
            Me.columnPhone = MyBase.Columns("Phone")
            Me._columnTearm_Condition = MyBase.Columns("Tearm&Condition")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnExtraLine = MyBase.Columns("ExtraLine")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnFrom = MyBase.Columns("From")
            Me.columnEmailPassword = MyBase.Columns("EmailPassword")
            Me.columnEmailDisplayName = MyBase.Columns("EmailDisplayName")
            Me.columnEmailHost = MyBase.Columns("EmailHost")
            Me.columnSMSURL = MyBase.Columns("SMSURL")
            Me.columnSMSResponse = MyBase.Columns("SMSResponse")
            Me.columndate = MyBase.Columns("date")
            Me.columnSend_Invoice_Copy_To_Me = MyBase.Columns("Send Invoice Copy To Me")
            Me.columnNew_Sale_Prefix = MyBase.Columns("New Sale Prefix")
            Me.columnNew_Sale_Last = MyBase.Columns("New Sale Last")
            Me.columnNew_Receipt_Prefix = MyBase.Columns("New Receipt Prefix")
            Me.columnNew_Receipt_Last = MyBase.Columns("New Receipt Last")
            Me.columnNew_Expense_Prefix = MyBase.Columns("New Expense Prefix")
            Me.columnNew_Expense_Last = MyBase.Columns("New Expense Last")
            Me.columnInvoice_Length = MyBase.Columns("Invoice Length")
            Me.columnActiveBank = MyBase.Columns("ActiveBank")
            Me.columnActiveBak = MyBase.Columns("ActiveBak")
            Me.columnPark_perfix = MyBase.Columns("Park_perfix")
            Me.columnPark_LastID = MyBase.Columns("Park_LastID")
            Me.columnDeliveryChallnLast = MyBase.Columns("DeliveryChallnLast")
            Me.columnDelivryChallan_Perfix = MyBase.Columns("DelivryChallan_Perfix")
            Me.columnQt_Perfix = MyBase.Columns("Qt_Perfix")
            Me.columnQt_Last = MyBase.Columns("Qt_Last")
            Me.columnAlter_SMS = MyBase.Columns("Alter_SMS")
            Me.columnAlert_Email = MyBase.Columns("Alert_Email")
            Me.columnKot_No = MyBase.Columns("Kot_No")
            Me.columnGstPer = MyBase.Columns("GstPer")
            Me.columnIsPaid = MyBase.Columns("IsPaid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyAddress = New Global.System.Data.DataColumn("CompanyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyAddress)
            Me._columnCompany_GST_Tin = New Global.System.Data.DataColumn("Company GST-Tin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCompany_GST_Tin.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCompany_GST_Tin")
            Me._columnCompany_GST_Tin.ExtendedProperties.Add("Generator_UserColumnName", "Company GST-Tin")
            MyBase.Columns.Add(Me._columnCompany_GST_Tin)
            Me.columnPan_No = New Global.System.Data.DataColumn("Pan No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPan_No)
            Me.columnCompanyState = New Global.System.Data.DataColumn("CompanyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyState)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me._columnTearm_Condition = New Global.System.Data.DataColumn("Tearm&Condition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTearm_Condition.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTearm_Condition")
            Me._columnTearm_Condition.ExtendedProperties.Add("Generator_UserColumnName", "Tearm&Condition")
            MyBase.Columns.Add(Me._columnTearm_Condition)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnExtraLine = New Global.System.Data.DataColumn("ExtraLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraLine)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnFrom = New Global.System.Data.DataColumn("From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrom)
            Me.columnEmailPassword = New Global.System.Data.DataColumn("EmailPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailPassword)
            Me.columnEmailDisplayName = New Global.System.Data.DataColumn("EmailDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailDisplayName)
            Me.columnEmailHost = New Global.System.Data.DataColumn("EmailHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailHost)
            Me.columnSMSURL = New Global.System.Data.DataColumn("SMSURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSURL)
            Me.columnSMSResponse = New Global.System.Data.DataColumn("SMSResponse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSResponse)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
            Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnSend_Invoice_Copy_To_Me = New Global.System.Data.DataColumn("Send Invoice Copy To Me", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSend_Invoice_Copy_To_Me)
            Me.columnNew_Sale_Prefix = New Global.System.Data.DataColumn("New Sale Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Sale_Prefix)
            Me.columnNew_Sale_Last = New Global.System.Data.DataColumn("New Sale Last", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Sale_Last)
            Me.columnNew_Receipt_Prefix = New Global.System.Data.DataColumn("New Receipt Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Receipt_Prefix)
            Me.columnNew_Receipt_Last = New Global.System.Data.DataColumn("New Receipt Last", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Receipt_Last)
            Me.columnNew_Expense_Prefix = New Global.System.Data.DataColumn("New Expense Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Expense_Prefix)
            Me.columnNew_Expense_Last = New Global.System.Data.DataColumn("New Expense Last", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Expense_Last)
            Me.columnInvoice_Length = New Global.System.Data.DataColumn("Invoice Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Length)
            Me.columnActiveBank = New Global.System.Data.DataColumn("ActiveBank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveBank)
            Me.columnActiveBak = New Global.System.Data.DataColumn("ActiveBak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveBak)
            Me.columnPark_perfix = New Global.System.Data.DataColumn("Park_perfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPark_perfix)
            Me.columnPark_LastID = New Global.System.Data.DataColumn("Park_LastID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPark_LastID)
            Me.columnDeliveryChallnLast = New Global.System.Data.DataColumn("DeliveryChallnLast", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryChallnLast)
            Me.columnDelivryChallan_Perfix = New Global.System.Data.DataColumn("DelivryChallan_Perfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelivryChallan_Perfix)
            Me.columnQt_Perfix = New Global.System.Data.DataColumn("Qt_Perfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQt_Perfix)
            Me.columnQt_Last = New Global.System.Data.DataColumn("Qt_Last", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQt_Last)
            Me.columnAlter_SMS = New Global.System.Data.DataColumn("Alter_SMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlter_SMS)
            Me.columnAlert_Email = New Global.System.Data.DataColumn("Alert_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlert_Email)
            Me.columnKot_No = New Global.System.Data.DataColumn("Kot_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKot_No)
            Me.columnGstPer = New Global.System.Data.DataColumn("GstPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstPer)
            Me.columnIsPaid = New Global.System.Data.DataColumn("IsPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPaid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnCompanyName.MaxLength = 255
            Me.columnCompanyAddress.MaxLength = 2147483647
            Me._columnCompany_GST_Tin.MaxLength = 50
            Me.columnPan_No.MaxLength = 50
            Me.columnCompanyState.AllowDBNull = false
            Me.columnCompanyState.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me._columnTearm_Condition.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnExtraLine.MaxLength = 2147483647
            Me.columnFrom.MaxLength = 2147483647
            Me.columnEmailPassword.MaxLength = 2147483647
            Me.columnEmailDisplayName.MaxLength = 2147483647
            Me.columnEmailHost.MaxLength = 2147483647
            Me.columnSMSURL.MaxLength = 2147483647
            Me.columnSMSResponse.MaxLength = 50
            Me.columnNew_Sale_Prefix.MaxLength = 50
            Me.columnNew_Receipt_Prefix.MaxLength = 50
            Me.columnNew_Expense_Prefix.MaxLength = 50
            Me.columnPark_perfix.MaxLength = 50
            Me.columnDelivryChallan_Perfix.MaxLength = 50
            Me.columnQt_Perfix.MaxLength = 50
            Me.columnAlter_SMS.MaxLength = 500
            Me.columnAlert_Email.MaxLength = 500
        End Sub
        
    End Class
    
End Class
