Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions


Partial Public Class DataClasses1DataContext
    Inherits System.Data.Linq.DataContext
    
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
    
    Public Sub New()
        MyBase.New(Global.LanroVel.My.MySettings.Default.DrateNex_OfficeConnectionString, mappingSource)
    End Sub
    
    Public ReadOnly Property AllowUserForCompanies() As System.Data.Linq.Table(Of AllowUserForCompany)
        Get
            Return Me.GetTable(Of AllowUserForCompany)
        End Get
    End Property
    
    Public ReadOnly Property Bank_Balance_Ledgers() As System.Data.Linq.Table(Of Bank_Balance_Ledger)
        Get
            Return Me.GetTable(Of Bank_Balance_Ledger)
        End Get
    End Property
    
    Public ReadOnly Property Bank_Balances() As System.Data.Linq.Table(Of Bank_Balance)
        Get
            Return Me.GetTable(Of Bank_Balance)
        End Get
    End Property
    
    Public ReadOnly Property Business_Balance_Ledgers() As System.Data.Linq.Table(Of Business_Balance_Ledger)
        Get
            Return Me.GetTable(Of Business_Balance_Ledger)
        End Get
    End Property
    
    Public ReadOnly Property Business_CategoryWisePriceLists() As System.Data.Linq.Table(Of Business_CategoryWisePriceList)
        Get
            Return Me.GetTable(Of Business_CategoryWisePriceList)
        End Get
    End Property
    
    Public ReadOnly Property Business_PriceLists() As System.Data.Linq.Table(Of Business_PriceList)
        Get
            Return Me.GetTable(Of Business_PriceList)
        End Get
    End Property
    
    Public ReadOnly Property Companies() As System.Data.Linq.Table(Of Company)
        Get
            Return Me.GetTable(Of Company)
        End Get
    End Property
    
    Public ReadOnly Property DayEndProcesses() As System.Data.Linq.Table(Of DayEndProcess)
        Get
            Return Me.GetTable(Of DayEndProcess)
        End Get
    End Property
    
    Public ReadOnly Property Delivery_Challan_Lists() As System.Data.Linq.Table(Of Delivery_Challan_List)
        Get
            Return Me.GetTable(Of Delivery_Challan_List)
        End Get
    End Property
    
    Public ReadOnly Property Delivery_Challans() As System.Data.Linq.Table(Of Delivery_Challan)
        Get
            Return Me.GetTable(Of Delivery_Challan)
        End Get
    End Property
    
    Public ReadOnly Property Kot_Entries() As System.Data.Linq.Table(Of Kot_Entry)
        Get
            Return Me.GetTable(Of Kot_Entry)
        End Get
    End Property
    
    Public ReadOnly Property Kot_EntryLists() As System.Data.Linq.Table(Of Kot_EntryList)
        Get
            Return Me.GetTable(Of Kot_EntryList)
        End Get
    End Property
    
    Public ReadOnly Property linqBusinesses() As System.Data.Linq.Table(Of linqBusiness)
        Get
            Return Me.GetTable(Of linqBusiness)
        End Get
    End Property
    
    Public ReadOnly Property linqItems() As System.Data.Linq.Table(Of linqItem)
        Get
            Return Me.GetTable(Of linqItem)
        End Get
    End Property
    
    Public ReadOnly Property Logintables() As System.Data.Linq.Table(Of Logintable)
        Get
            Return Me.GetTable(Of Logintable)
        End Get
    End Property
    
    Public ReadOnly Property Multi_PriceMasters() As System.Data.Linq.Table(Of Multi_PriceMaster)
        Get
            Return Me.GetTable(Of Multi_PriceMaster)
        End Get
    End Property
    
    Public ReadOnly Property Park_List1s() As System.Data.Linq.Table(Of Park_List1)
        Get
            Return Me.GetTable(Of Park_List1)
        End Get
    End Property
    
    Public ReadOnly Property Parks() As System.Data.Linq.Table(Of Park)
        Get
            Return Me.GetTable(Of Park)
        End Get
    End Property
    
    Public ReadOnly Property Purchase_Invoice_Item_Lists() As System.Data.Linq.Table(Of Purchase_Invoice_Item_List)
        Get
            Return Me.GetTable(Of Purchase_Invoice_Item_List)
        End Get
    End Property
    
    Public ReadOnly Property Purchase_Invoice_Order_Lists() As System.Data.Linq.Table(Of Purchase_Invoice_Order_List)
        Get
            Return Me.GetTable(Of Purchase_Invoice_Order_List)
        End Get
    End Property
    
    Public ReadOnly Property Purchase_Invoice_Orders() As System.Data.Linq.Table(Of Purchase_Invoice_Order)
        Get
            Return Me.GetTable(Of Purchase_Invoice_Order)
        End Get
    End Property
    
    Public ReadOnly Property Purchase_Invoices() As System.Data.Linq.Table(Of Purchase_Invoice)
        Get
            Return Me.GetTable(Of Purchase_Invoice)
        End Get
    End Property
    
    Public ReadOnly Property Quotation_Lists() As System.Data.Linq.Table(Of Quotation_List)
        Get
            Return Me.GetTable(Of Quotation_List)
        End Get
    End Property
    
    Public ReadOnly Property Quotations() As System.Data.Linq.Table(Of Quotation)
        Get
            Return Me.GetTable(Of Quotation)
        End Get
    End Property
    
    Public ReadOnly Property Sale_Invoice_Item_Lists() As System.Data.Linq.Table(Of Sale_Invoice_Item_List)
        Get
            Return Me.GetTable(Of Sale_Invoice_Item_List)
        End Get
    End Property
    
    Public ReadOnly Property Sale_Invoice_ReturnLists() As System.Data.Linq.Table(Of Sale_Invoice_ReturnList)
        Get
            Return Me.GetTable(Of Sale_Invoice_ReturnList)
        End Get
    End Property
    
    Public ReadOnly Property Sale_Invoices() As System.Data.Linq.Table(Of Sale_Invoice)
        Get
            Return Me.GetTable(Of Sale_Invoice)
        End Get
    End Property
    
    Public ReadOnly Property Stbltates() As System.Data.Linq.Table(Of Stbltate)
        Get
            Return Me.GetTable(Of Stbltate)
        End Get
    End Property
    
    Public ReadOnly Property Tbl_BusinessGroups() As System.Data.Linq.Table(Of Tbl_BusinessGroup)
        Get
            Return Me.GetTable(Of Tbl_BusinessGroup)
        End Get
    End Property
    
    Public ReadOnly Property Tbl_ItemGroups() As System.Data.Linq.Table(Of Tbl_ItemGroup)
        Get
            Return Me.GetTable(Of Tbl_ItemGroup)
        End Get
    End Property
    
    Public ReadOnly Property Tbl_StaffMasters() As System.Data.Linq.Table(Of Tbl_StaffMaster)
        Get
            Return Me.GetTable(Of Tbl_StaffMaster)
        End Get
    End Property
    
    Public ReadOnly Property tblHSNs() As System.Data.Linq.Table(Of tblHSN)
        Get
            Return Me.GetTable(Of tblHSN)
        End Get
    End Property
    
    Public ReadOnly Property tblPaymentOptions() As System.Data.Linq.Table(Of tblPaymentOption)
        Get
            Return Me.GetTable(Of tblPaymentOption)
        End Get
    End Property
    
    Public ReadOnly Property tblReceipts() As System.Data.Linq.Table(Of tblReceipt)
        Get
            Return Me.GetTable(Of tblReceipt)
        End Get
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[AllowUserForCompany]")>  _
Partial Public Class AllowUserForCompany
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _UserName As System.Nullable(Of Integer)
    
    Private _Company As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserName", DbType:="Int")>  _
    Public Property UserName() As System.Nullable(Of Integer)
        Get
            Return Me._UserName
        End Get
        Set
            If (Me._UserName.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._UserName = value
                Me.SendPropertyChanged("UserName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company", DbType:="Int")>  _
    Public Property Company() As System.Nullable(Of Integer)
        Get
            Return Me._Company
        End Get
        Set
            If (Me._Company.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company = value
                Me.SendPropertyChanged("Company")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Bank Balance]")>  _
Partial Public Class Bank_Balance
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Bank Balance Ledger]")>  _
Partial Public Class Bank_Balance_Ledger
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Date As System.Nullable(Of Date)
    
    Private _Type As String
    
    Private _Doc_No As String
    
    Private _Credit As System.Nullable(Of Double)
    
    Private _Debit As System.Nullable(Of Double)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _identy As System.Nullable(Of Integer)
    
    Private _Closing_Balance As System.Nullable(Of Double)
    
    Private _note As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Date", DbType:="Date")>  _
    Public Property [Date]() As System.Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set
            If (Me._Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Date = value
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Doc No]", Storage:="_Doc_No", DbType:="VarChar(100)")>  _
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set
            If (String.Equals(Me._Doc_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
    Public Property Credit() As System.Nullable(Of Double)
        Get
            Return Me._Credit
        End Get
        Set
            If (Me._Credit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Credit = value
                Me.SendPropertyChanged("Credit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Debit", DbType:="Float")>  _
    Public Property Debit() As System.Nullable(Of Double)
        Get
            Return Me._Debit
        End Get
        Set
            If (Me._Debit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Debit = value
                Me.SendPropertyChanged("Debit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_identy", DbType:="Int")>  _
    Public Property identy() As System.Nullable(Of Integer)
        Get
            Return Me._identy
        End Get
        Set
            If (Me._identy.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._identy = value
                Me.SendPropertyChanged("identy")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Closing Balance]", Storage:="_Closing_Balance", DbType:="Float")>  _
    Public Property Closing_Balance() As System.Nullable(Of Double)
        Get
            Return Me._Closing_Balance
        End Get
        Set
            If (Me._Closing_Balance.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Closing_Balance = value
                Me.SendPropertyChanged("Closing_Balance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_note", DbType:="VarChar(255)")>  _
    Public Property note() As String
        Get
            Return Me._note
        End Get
        Set
            If (String.Equals(Me._note, value) = false) Then
                Me.SendPropertyChanging
                Me._note = value
                Me.SendPropertyChanged("note")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business Balance Ledger]")>  _
Partial Public Class Business_Balance_Ledger
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Date As System.Nullable(Of Date)
    
    Private _Type As String
    
    Private _Doc_No As String
    
    Private _Credit As System.Nullable(Of Double)
    
    Private _Debit As System.Nullable(Of Double)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Identy As System.Nullable(Of Integer)
    
    Private _Closing_Balance As System.Nullable(Of Double)
    
    Private _Note As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Date", DbType:="Date")>  _
    Public Property [Date]() As System.Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set
            If (Me._Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Date = value
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Doc No]", Storage:="_Doc_No", DbType:="VarChar(50)")>  _
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set
            If (String.Equals(Me._Doc_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
    Public Property Credit() As System.Nullable(Of Double)
        Get
            Return Me._Credit
        End Get
        Set
            If (Me._Credit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Credit = value
                Me.SendPropertyChanged("Credit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Debit", DbType:="Float")>  _
    Public Property Debit() As System.Nullable(Of Double)
        Get
            Return Me._Debit
        End Get
        Set
            If (Me._Debit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Debit = value
                Me.SendPropertyChanged("Debit")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Identy", DbType:="Int")>  _
    Public Property Identy() As System.Nullable(Of Integer)
        Get
            Return Me._Identy
        End Get
        Set
            If (Me._Identy.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Identy = value
                Me.SendPropertyChanged("Identy")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Closing Balance]", Storage:="_Closing_Balance", DbType:="Float")>  _
    Public Property Closing_Balance() As System.Nullable(Of Double)
        Get
            Return Me._Closing_Balance
        End Get
        Set
            If (Me._Closing_Balance.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Closing_Balance = value
                Me.SendPropertyChanged("Closing_Balance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Note", DbType:="VarChar(255)")>  _
    Public Property Note() As String
        Get
            Return Me._Note
        End Get
        Set
            If (String.Equals(Me._Note, value) = false) Then
                Me.SendPropertyChanging
                Me._Note = value
                Me.SendPropertyChanged("Note")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business_CategoryWisePriceList]")>  _
Partial Public Class Business_CategoryWisePriceList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _PriceList_CategoryID As System.Nullable(Of Integer)
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Private _Business_CategoryID As System.Nullable(Of Integer)
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Business_CatName As String
    
    Private _PriceList_CatName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PriceList_CategoryID", DbType:="Int")>  _
    Public Property PriceList_CategoryID() As System.Nullable(Of Integer)
        Get
            Return Me._PriceList_CategoryID
        End Get
        Set
            If (Me._PriceList_CategoryID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PriceList_CategoryID = value
                Me.SendPropertyChanged("PriceList_CategoryID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="Int")>  _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_CategoryID", DbType:="Int")>  _
    Public Property Business_CategoryID() As System.Nullable(Of Integer)
        Get
            Return Me._Business_CategoryID
        End Get
        Set
            If (Me._Business_CategoryID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Business_CategoryID = value
                Me.SendPropertyChanged("Business_CategoryID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(50)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_CatName", DbType:="VarChar(50)")>  _
    Public Property Business_CatName() As String
        Get
            Return Me._Business_CatName
        End Get
        Set
            If (String.Equals(Me._Business_CatName, value) = false) Then
                Me.SendPropertyChanging
                Me._Business_CatName = value
                Me.SendPropertyChanged("Business_CatName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PriceList_CatName", DbType:="VarChar(50)")>  _
    Public Property PriceList_CatName() As String
        Get
            Return Me._PriceList_CatName
        End Get
        Set
            If (String.Equals(Me._PriceList_CatName, value) = false) Then
                Me.SendPropertyChanging
                Me._PriceList_CatName = value
                Me.SendPropertyChanged("PriceList_CatName")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business_PriceList]")>  _
Partial Public Class Business_PriceList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _PriceList_CategoryID As System.Nullable(Of Integer)
    
    Private _Business_ID As System.Nullable(Of Integer)
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Business_Name As String
    
    Private _PriceList_CatName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PriceList_CategoryID", DbType:="Int")>  _
    Public Property PriceList_CategoryID() As System.Nullable(Of Integer)
        Get
            Return Me._PriceList_CategoryID
        End Get
        Set
            If (Me._PriceList_CategoryID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PriceList_CategoryID = value
                Me.SendPropertyChanged("PriceList_CategoryID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_ID", DbType:="Int")>  _
    Public Property Business_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Business_ID
        End Get
        Set
            If (Me._Business_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Business_ID = value
                Me.SendPropertyChanged("Business_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="Int")>  _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(50)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_Name", DbType:="VarChar(255)")>  _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set
            If (String.Equals(Me._Business_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PriceList_CatName", DbType:="VarChar(50)")>  _
    Public Property PriceList_CatName() As String
        Get
            Return Me._PriceList_CatName
        End Get
        Set
            If (String.Equals(Me._PriceList_CatName, value) = false) Then
                Me.SendPropertyChanging
                Me._PriceList_CatName = value
                Me.SendPropertyChanged("PriceList_CatName")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Company]")>  _
Partial Public Class Company
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _CompanyName As String
    
    Private _CompanyAddress As String
    
    Private _Company_GST_Tin As String
    
    Private _CompanyState As String
    
    Private _From As String
    
    Private _EmailPassword As String
    
    Private _EmailDisplayName As String
    
    Private _EmailHost As String
    
    Private _SMSURL As String
    
    Private _SMSResponse As String
    
    Private _date As System.Nullable(Of Date)
    
    Private _SendInvoiceCopyToMe As System.Nullable(Of Boolean)
    
    Private _New_Sale_Prefix As String
    
    Private _New_Receipt_Prefix As String
    
    Private _Expense_Prefix As String
    
    Private _Invoice_Length As System.Nullable(Of Integer)
    
    Private _DelivryChallan_Perfix As String
    
    Private _Qt_Perfix As String
    
    Private _Kot_No As System.Nullable(Of Integer)
    
    Private _IsPaid As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyName", DbType:="VarChar(255)")>  _
    Public Property CompanyName() As String
        Get
            Return Me._CompanyName
        End Get
        Set
            If (String.Equals(Me._CompanyName, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyName = value
                Me.SendPropertyChanged("CompanyName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyAddress", DbType:="VarChar(MAX)")>  _
    Public Property CompanyAddress() As String
        Get
            Return Me._CompanyAddress
        End Get
        Set
            If (String.Equals(Me._CompanyAddress, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyAddress = value
                Me.SendPropertyChanged("CompanyAddress")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company GST-Tin]", Storage:="_Company_GST_Tin", DbType:="VarChar(50)")>  _
    Public Property Company_GST_Tin() As String
        Get
            Return Me._Company_GST_Tin
        End Get
        Set
            If (String.Equals(Me._Company_GST_Tin, value) = false) Then
                Me.SendPropertyChanging
                Me._Company_GST_Tin = value
                Me.SendPropertyChanged("Company_GST_Tin")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyState", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property CompanyState() As String
        Get
            Return Me._CompanyState
        End Get
        Set
            If (String.Equals(Me._CompanyState, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyState = value
                Me.SendPropertyChanged("CompanyState")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_From", DbType:="VarChar(MAX)")>  _
    Public Property [From]() As String
        Get
            Return Me._From
        End Get
        Set
            If (String.Equals(Me._From, value) = false) Then
                Me.SendPropertyChanging
                Me._From = value
                Me.SendPropertyChanged("From")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailPassword", DbType:="VarChar(MAX)")>  _
    Public Property EmailPassword() As String
        Get
            Return Me._EmailPassword
        End Get
        Set
            If (String.Equals(Me._EmailPassword, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailPassword = value
                Me.SendPropertyChanged("EmailPassword")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailDisplayName", DbType:="VarChar(MAX)")>  _
    Public Property EmailDisplayName() As String
        Get
            Return Me._EmailDisplayName
        End Get
        Set
            If (String.Equals(Me._EmailDisplayName, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailDisplayName = value
                Me.SendPropertyChanged("EmailDisplayName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailHost", DbType:="VarChar(MAX)")>  _
    Public Property EmailHost() As String
        Get
            Return Me._EmailHost
        End Get
        Set
            If (String.Equals(Me._EmailHost, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailHost = value
                Me.SendPropertyChanged("EmailHost")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SMSURL", DbType:="VarChar(MAX)")>  _
    Public Property SMSURL() As String
        Get
            Return Me._SMSURL
        End Get
        Set
            If (String.Equals(Me._SMSURL, value) = false) Then
                Me.SendPropertyChanging
                Me._SMSURL = value
                Me.SendPropertyChanged("SMSURL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SMSResponse", DbType:="VarChar(50)")>  _
    Public Property SMSResponse() As String
        Get
            Return Me._SMSResponse
        End Get
        Set
            If (String.Equals(Me._SMSResponse, value) = false) Then
                Me.SendPropertyChanging
                Me._SMSResponse = value
                Me.SendPropertyChanged("SMSResponse")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_date", DbType:="Date")>  _
    Public Property [date]() As System.Nullable(Of Date)
        Get
            Return Me._date
        End Get
        Set
            If (Me._date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._date = value
                Me.SendPropertyChanged("date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Send Invoice Copy To Me]", Storage:="_SendInvoiceCopyToMe", DbType:="Bit")>  _
    Public Property SendInvoiceCopyToMe() As System.Nullable(Of Boolean)
        Get
            Return Me._SendInvoiceCopyToMe
        End Get
        Set
            If (Me._SendInvoiceCopyToMe.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SendInvoiceCopyToMe = value
                Me.SendPropertyChanged("SendInvoiceCopyToMe")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Sale Prefix]", Storage:="_New_Sale_Prefix", DbType:="VarChar(50)")>  _
    Public Property New_Sale_Prefix() As String
        Get
            Return Me._New_Sale_Prefix
        End Get
        Set
            If (String.Equals(Me._New_Sale_Prefix, value) = false) Then
                Me.SendPropertyChanging
                Me._New_Sale_Prefix = value
                Me.SendPropertyChanged("New_Sale_Prefix")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Receipt Prefix]", Storage:="_New_Receipt_Prefix", DbType:="VarChar(50)")>  _
    Public Property New_Receipt_Prefix() As String
        Get
            Return Me._New_Receipt_Prefix
        End Get
        Set
            If (String.Equals(Me._New_Receipt_Prefix, value) = false) Then
                Me.SendPropertyChanging
                Me._New_Receipt_Prefix = value
                Me.SendPropertyChanged("New_Receipt_Prefix")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Expense Prefix]", Storage:="_Expense_Prefix", DbType:="VarChar(50)")>  _
    Public Property Expense_Prefix() As String
        Get
            Return Me._Expense_Prefix
        End Get
        Set
            If (String.Equals(Me._Expense_Prefix, value) = false) Then
                Me.SendPropertyChanging
                Me._Expense_Prefix = value
                Me.SendPropertyChanged("Expense_Prefix")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Length]", Storage:="_Invoice_Length", DbType:="Int")>  _
    Public Property Invoice_Length() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Length
        End Get
        Set
            If (Me._Invoice_Length.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Length = value
                Me.SendPropertyChanged("Invoice_Length")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DelivryChallan_Perfix", DbType:="VarChar(50)")>  _
    Public Property DelivryChallan_Perfix() As String
        Get
            Return Me._DelivryChallan_Perfix
        End Get
        Set
            If (String.Equals(Me._DelivryChallan_Perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._DelivryChallan_Perfix = value
                Me.SendPropertyChanged("DelivryChallan_Perfix")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Qt_Perfix", DbType:="VarChar(50)")>  _
    Public Property Qt_Perfix() As String
        Get
            Return Me._Qt_Perfix
        End Get
        Set
            If (String.Equals(Me._Qt_Perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._Qt_Perfix = value
                Me.SendPropertyChanged("Qt_Perfix")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kot_No", DbType:="Int")>  _
    Public Property Kot_No() As System.Nullable(Of Integer)
        Get
            Return Me._Kot_No
        End Get
        Set
            If (Me._Kot_No.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Kot_No = value
                Me.SendPropertyChanged("Kot_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsPaid", DbType:="Bit")>  _
    Public Property IsPaid() As System.Nullable(Of Boolean)
        Get
            Return Me._IsPaid
        End Get
        Set
            If (Me._IsPaid.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsPaid = value
                Me.SendPropertyChanged("IsPaid")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[DayEndProcess]")>  _
Partial Public Class DayEndProcess
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _DayEndDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Date]", Storage:="_DayEndDate", DbType:="Date")>  _
    Public Property DayEndDate() As System.Nullable(Of Date)
        Get
            Return Me._DayEndDate
        End Get
        Set
            If (Me._DayEndDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DayEndDate = value
                Me.SendPropertyChanged("DayEndDate")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Delivery_Challan]")>  _
Partial Public Class Delivery_Challan
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Challan_ID As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Challan ID]", Storage:="_Challan_ID", DbType:="VarChar(50)")>  _
    Public Property Challan_ID() As String
        Get
            Return Me._Challan_ID
        End Get
        Set
            If (String.Equals(Me._Challan_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Challan_ID = value
                Me.SendPropertyChanged("Challan_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Delivery_Challan_List]")>  _
Partial Public Class Delivery_Challan_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Double)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Challan_ID As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Double)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Float")>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Challan ID]", Storage:="_Challan_ID", DbType:="Int")>  _
    Public Property Challan_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Challan_ID
        End Get
        Set
            If (Me._Challan_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Challan_ID = value
                Me.SendPropertyChanged("Challan_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Float")>  _
    Public Property Last_Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business]")>  _
Partial Public Class linqBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Business_Name As String
    
    Private _Role As String
    
    Private _User_Name As String
    
    Private _GST_Tin As String
    
    Private _Adhar_No As String
    
    Private _Pan_No As String
    
    Private _Mobile As String
    
    Private _State As String
    
    Private _Address As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _PinCode As System.Nullable(Of Integer)
    
    Private _City As String
    
    Private _Email_ID As String
    
    Private _LandLine_No As String
    
    Private _Group As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(255)")>  _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set
            If (String.Equals(Me._Business_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Role", DbType:="VarChar(50)")>  _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set
            If (String.Equals(Me._Role, value) = false) Then
                Me.SendPropertyChanging
                Me._Role = value
                Me.SendPropertyChanged("Role")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[User Name]", Storage:="_User_Name", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property User_Name() As String
        Get
            Return Me._User_Name
        End Get
        Set
            If (String.Equals(Me._User_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._User_Name = value
                Me.SendPropertyChanged("User_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")>  _
    Public Property GST_Tin() As String
        Get
            Return Me._GST_Tin
        End Get
        Set
            If (String.Equals(Me._GST_Tin, value) = false) Then
                Me.SendPropertyChanging
                Me._GST_Tin = value
                Me.SendPropertyChanged("GST_Tin")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Adhar No]", Storage:="_Adhar_No", DbType:="VarChar(50)")>  _
    Public Property Adhar_No() As String
        Get
            Return Me._Adhar_No
        End Get
        Set
            If (String.Equals(Me._Adhar_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Adhar_No = value
                Me.SendPropertyChanged("Adhar_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Pan No]", Storage:="_Pan_No", DbType:="VarChar(50)")>  _
    Public Property Pan_No() As String
        Get
            Return Me._Pan_No
        End Get
        Set
            If (String.Equals(Me._Pan_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Pan_No = value
                Me.SendPropertyChanged("Pan_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Mobile", DbType:="VarChar(50)")>  _
    Public Property Mobile() As String
        Get
            Return Me._Mobile
        End Get
        Set
            If (String.Equals(Me._Mobile, value) = false) Then
                Me.SendPropertyChanging
                Me._Mobile = value
                Me.SendPropertyChanged("Mobile")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_State", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            If (String.Equals(Me._State, value) = false) Then
                Me.SendPropertyChanging
                Me._State = value
                Me.SendPropertyChanged("State")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address", DbType:="VarChar(MAX)")>  _
    Public Property Address() As String
        Get
            Return Me._Address
        End Get
        Set
            If (String.Equals(Me._Address, value) = false) Then
                Me.SendPropertyChanging
                Me._Address = value
                Me.SendPropertyChanged("Address")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PinCode", DbType:="Int")>  _
    Public Property PinCode() As System.Nullable(Of Integer)
        Get
            Return Me._PinCode
        End Get
        Set
            If (Me._PinCode.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PinCode = value
                Me.SendPropertyChanged("PinCode")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_City", DbType:="VarChar(MAX)")>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            If (String.Equals(Me._City, value) = false) Then
                Me.SendPropertyChanging
                Me._City = value
                Me.SendPropertyChanged("City")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Email ID]", Storage:="_Email_ID", DbType:="VarChar(MAX)")>  _
    Public Property Email_ID() As String
        Get
            Return Me._Email_ID
        End Get
        Set
            If (String.Equals(Me._Email_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Email_ID = value
                Me.SendPropertyChanged("Email_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[LandLine No]", Storage:="_LandLine_No", DbType:="VarChar(50)")>  _
    Public Property LandLine_No() As String
        Get
            Return Me._LandLine_No
        End Get
        Set
            If (String.Equals(Me._LandLine_No, value) = false) Then
                Me.SendPropertyChanging
                Me._LandLine_No = value
                Me.SendPropertyChanged("LandLine_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="VarChar(100)")>  _
    Public Property [Group]() As String
        Get
            Return Me._Group
        End Get
        Set
            If (String.Equals(Me._Group, value) = false) Then
                Me.SendPropertyChanging
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Item]")>  _
Partial Public Class linqItem
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item_Name As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private _HSN_SAC_Detail As String
    
    Private _SKU_Barcode As String
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _Cost As System.Nullable(Of Double)
    
    Private _Selling_Price As System.Nullable(Of Double)
    
    Private _Purchase_Price As System.Nullable(Of Double)
    
    Private _Measure As String
    
    Private _Discount As System.Nullable(Of Double)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Group As String
    
    Private _Status As System.Nullable(Of Boolean)
    
    Private _AskWeight As System.Nullable(Of Boolean)
    
    Private _Image As System.Data.Linq.Binary
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Item Name]", Storage:="_Item_Name", DbType:="VarChar(MAX)")>  _
    Public Property Item_Name() As String
        Get
            Return Me._Item_Name
        End Get
        Set
            If (String.Equals(Me._Item_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Item_Name = value
                Me.SendPropertyChanged("Item_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC Detail]", Storage:="_HSN_SAC_Detail", DbType:="VarChar(MAX)")>  _
    Public Property HSN_SAC_Detail() As String
        Get
            Return Me._HSN_SAC_Detail
        End Get
        Set
            If (String.Equals(Me._HSN_SAC_Detail, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC_Detail = value
                Me.SendPropertyChanged("HSN_SAC_Detail")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SKU/Barcode]", Storage:="_SKU_Barcode", DbType:="VarChar(100)")>  _
    Public Property SKU_Barcode() As String
        Get
            Return Me._SKU_Barcode
        End Get
        Set
            If (String.Equals(Me._SKU_Barcode, value) = false) Then
                Me.SendPropertyChanging
                Me._SKU_Barcode = value
                Me.SendPropertyChanged("SKU_Barcode")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cost", DbType:="Float")>  _
    Public Property Cost() As System.Nullable(Of Double)
        Get
            Return Me._Cost
        End Get
        Set
            If (Me._Cost.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cost = value
                Me.SendPropertyChanged("Cost")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Selling Price]", Storage:="_Selling_Price", DbType:="Float")>  _
    Public Property Selling_Price() As System.Nullable(Of Double)
        Get
            Return Me._Selling_Price
        End Get
        Set
            If (Me._Selling_Price.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Selling_Price = value
                Me.SendPropertyChanged("Selling_Price")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Price]", Storage:="_Purchase_Price", DbType:="Float")>  _
    Public Property Purchase_Price() As System.Nullable(Of Double)
        Get
            Return Me._Purchase_Price
        End Get
        Set
            If (Me._Purchase_Price.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Purchase_Price = value
                Me.SendPropertyChanged("Purchase_Price")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Measure", DbType:="VarChar(50)")>  _
    Public Property Measure() As String
        Get
            Return Me._Measure
        End Get
        Set
            If (String.Equals(Me._Measure, value) = false) Then
                Me.SendPropertyChanging
                Me._Measure = value
                Me.SendPropertyChanged("Measure")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Discount", DbType:="Float")>  _
    Public Property Discount() As System.Nullable(Of Double)
        Get
            Return Me._Discount
        End Get
        Set
            If (Me._Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Discount = value
                Me.SendPropertyChanged("Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="VarChar(100)")>  _
    Public Property [Group]() As String
        Get
            Return Me._Group
        End Get
        Set
            If (String.Equals(Me._Group, value) = false) Then
                Me.SendPropertyChanging
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="Bit")>  _
    Public Property Status() As System.Nullable(Of Boolean)
        Get
            Return Me._Status
        End Get
        Set
            If (Me._Status.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Status = value
                Me.SendPropertyChanged("Status")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AskWeight", DbType:="Bit")>  _
    Public Property AskWeight() As System.Nullable(Of Boolean)
        Get
            Return Me._AskWeight
        End Get
        Set
            If (Me._AskWeight.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._AskWeight = value
                Me.SendPropertyChanged("AskWeight")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Image", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Image() As System.Data.Linq.Binary
        Get
            Return Me._Image
        End Get
        Set
            If (Object.Equals(Me._Image, value) = false) Then
                Me.SendPropertyChanging
                Me._Image = value
                Me.SendPropertyChanged("Image")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Login]")>  _
Partial Public Class Logintable
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _UserName As String
    
    Private _ISManager As System.Nullable(Of Boolean)
    
    Private _IsPOS As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserName", DbType:="VarChar(50)")>  _
    Public Property UserName() As String
        Get
            Return Me._UserName
        End Get
        Set
            If (String.Equals(Me._UserName, value) = false) Then
                Me.SendPropertyChanging
                Me._UserName = value
                Me.SendPropertyChanged("UserName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISManager", DbType:="Bit")>  _
    Public Property ISManager() As System.Nullable(Of Boolean)
        Get
            Return Me._ISManager
        End Get
        Set
            If (Me._ISManager.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ISManager = value
                Me.SendPropertyChanged("ISManager")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsPOS", DbType:="Bit")>  _
    Public Property IsPOS() As System.Nullable(Of Boolean)
        Get
            Return Me._IsPOS
        End Get
        Set
            If (Me._IsPOS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsPOS = value
                Me.SendPropertyChanged("IsPOS")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Multi_PriceMaster]")>  _
Partial Public Class Multi_PriceMaster
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _Item As System.Nullable(Of Integer)
    
    Private _Category_ID As System.Nullable(Of Integer)
    
    Private _Category_Name As String
    
    Private _Price As System.Nullable(Of Decimal)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Description As String
    
    Private _Type As String
    
    Private _SellingPrice As System.Nullable(Of Double)
    
    Private _SellIncludeTax As System.Nullable(Of Boolean)
    
    Private _Different As System.Nullable(Of Double)
    
    Private _Per As System.Nullable(Of Double)
    
    Private _HSN_SAC As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Item_ID]", Storage:="_Item", DbType:="Int")>  _
    Public Property Item() As System.Nullable(Of Integer)
        Get
            Return Me._Item
        End Get
        Set
            If (Me._Item.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Category_ID", DbType:="Int")>  _
    Public Property Category_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Category_ID
        End Get
        Set
            If (Me._Category_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Category_ID = value
                Me.SendPropertyChanged("Category_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Category_Name", DbType:="VarChar(100)")>  _
    Public Property Category_Name() As String
        Get
            Return Me._Category_Name
        End Get
        Set
            If (String.Equals(Me._Category_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Category_Name = value
                Me.SendPropertyChanged("Category_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Price", DbType:="Decimal(18,2)")>  _
    Public Property Price() As System.Nullable(Of Decimal)
        Get
            Return Me._Price
        End Get
        Set
            If (Me._Price.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Price = value
                Me.SendPropertyChanged("Price")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Compny_ID]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Selling Price]", Storage:="_SellingPrice", DbType:="Float")>  _
    Public Property SellingPrice() As System.Nullable(Of Double)
        Get
            Return Me._SellingPrice
        End Get
        Set
            If (Me._SellingPrice.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SellingPrice = value
                Me.SendPropertyChanged("SellingPrice")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sell Include Tax]", Storage:="_SellIncludeTax", DbType:="Bit")>  _
    Public Property SellIncludeTax() As System.Nullable(Of Boolean)
        Get
            Return Me._SellIncludeTax
        End Get
        Set
            If (Me._SellIncludeTax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SellIncludeTax = value
                Me.SendPropertyChanged("SellIncludeTax")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Different", DbType:="Float")>  _
    Public Property Different() As System.Nullable(Of Double)
        Get
            Return Me._Different
        End Get
        Set
            If (Me._Different.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Different = value
                Me.SendPropertyChanged("Different")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Per", DbType:="Float")>  _
    Public Property Per() As System.Nullable(Of Double)
        Get
            Return Me._Per
        End Get
        Set
            If (Me._Per.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Per = value
                Me.SendPropertyChanged("Per")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Park]")>  _
Partial Public Class Park
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Invoice_ID As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Total_Taxable As System.Nullable(Of Double)
    
    Private _Total_Tax As System.Nullable(Of Double)
    
    Private _Total_IGST As System.Nullable(Of Double)
    
    Private _Total_SGST As System.Nullable(Of Double)
    
    Private _Total_CGST As System.Nullable(Of Double)
    
    Private _Total_CESS As System.Nullable(Of Double)
    
    Private _Grand_Total As System.Nullable(Of Double)
    
    Private _Total_Invoice As System.Nullable(Of Double)
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Counter_Name As String
    
    Private _Salesman_ID As System.Nullable(Of Integer)
    
    Private _Table_ID As System.Nullable(Of Integer)
    
    Private _Captain_ID As System.Nullable(Of Integer)
    
    Private _Waiter_Id As System.Nullable(Of Integer)
    
    Private _POSfinalpayment As System.Nullable(Of Double)
    
    Private _Business_Name As System.Nullable(Of Integer)
    
    Private _OrderType As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")>  _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set
            If (String.Equals(Me._Invoice_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>  _
    Public Property Total_Taxable() As System.Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set
            If (Me._Total_Taxable.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")>  _
    Public Property Total_Tax() As System.Nullable(Of Double)
        Get
            Return Me._Total_Tax
        End Get
        Set
            If (Me._Total_Tax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Tax = value
                Me.SendPropertyChanged("Total_Tax")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")>  _
    Public Property Total_IGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_IGST
        End Get
        Set
            If (Me._Total_IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_IGST = value
                Me.SendPropertyChanged("Total_IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")>  _
    Public Property Total_SGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_SGST
        End Get
        Set
            If (Me._Total_SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_SGST = value
                Me.SendPropertyChanged("Total_SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")>  _
    Public Property Total_CGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_CGST
        End Get
        Set
            If (Me._Total_CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_CGST = value
                Me.SendPropertyChanged("Total_CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")>  _
    Public Property Total_CESS() As System.Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set
            If (Me._Total_CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>  _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set
            If (Me._Grand_Total.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")>  _
    Public Property Total_Invoice() As System.Nullable(Of Double)
        Get
            Return Me._Total_Invoice
        End Get
        Set
            If (Me._Total_Invoice.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Invoice = value
                Me.SendPropertyChanged("Total_Invoice")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(100)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="Int")>  _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set
            If (Me._Salesman_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Table_ID", DbType:="Int")>  _
    Public Property Table_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Table_ID
        End Get
        Set
            If (Me._Table_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Table_ID = value
                Me.SendPropertyChanged("Table_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_ID", DbType:="Int")>  _
    Public Property Captain_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Captain_ID
        End Get
        Set
            If (Me._Captain_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Captain_ID = value
                Me.SendPropertyChanged("Captain_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Waiter_Id", DbType:="Int")>  _
    Public Property Waiter_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Waiter_Id
        End Get
        Set
            If (Me._Waiter_Id.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Waiter_Id = value
                Me.SendPropertyChanged("Waiter_Id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POSfinalpayment", DbType:="Float")>  _
    Public Property POSfinalpayment() As System.Nullable(Of Double)
        Get
            Return Me._POSfinalpayment
        End Get
        Set
            If (Me._POSfinalpayment.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._POSfinalpayment = value
                Me.SendPropertyChanged("POSfinalpayment")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="Int")>  _
    Public Property Business_Name() As System.Nullable(Of Integer)
        Get
            Return Me._Business_Name
        End Get
        Set
            If (Me._Business_Name.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OrderType", DbType:="VarChar(100)")>  _
    Public Property OrderType() As String
        Get
            Return Me._OrderType
        End Get
        Set
            If (String.Equals(Me._OrderType, value) = false) Then
                Me.SendPropertyChanging
                Me._OrderType = value
                Me.SendPropertyChanged("OrderType")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Park_List]")>  _
Partial Public Class Park_List1
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Invoice_Code As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Quantity As System.Nullable(Of Double)
    
    Private _Saving As System.Nullable(Of Double)
    
    Private _weightfrommachine As System.Nullable(Of Boolean)
    
    Private _stablerate As System.Nullable(Of Double)
    
    Private _posweight As String
    
    Private _mesure As String
    
    Private _GSTDiscount As System.Nullable(Of Double)
    
    Private _WithoutGSTRate_New As System.Nullable(Of Double)
    
    Private _withoutGSTTotal As System.Nullable(Of Double)
    
    Private _B2cTaxable As System.Nullable(Of Double)
    
    Private _Salesman_ID As System.Nullable(Of Integer)
    
    Private _Kot_No As System.Nullable(Of Integer)
    
    Private _Remark As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="Int")>  _
    Public Property Invoice_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set
            If (Me._Invoice_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Float")>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Saving", DbType:="Float")>  _
    Public Property Saving() As System.Nullable(Of Double)
        Get
            Return Me._Saving
        End Get
        Set
            If (Me._Saving.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Saving = value
                Me.SendPropertyChanged("Saving")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_weightfrommachine", DbType:="Bit")>  _
    Public Property weightfrommachine() As System.Nullable(Of Boolean)
        Get
            Return Me._weightfrommachine
        End Get
        Set
            If (Me._weightfrommachine.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._weightfrommachine = value
                Me.SendPropertyChanged("weightfrommachine")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_stablerate", DbType:="Float")>  _
    Public Property stablerate() As System.Nullable(Of Double)
        Get
            Return Me._stablerate
        End Get
        Set
            If (Me._stablerate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._stablerate = value
                Me.SendPropertyChanged("stablerate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_posweight", DbType:="VarChar(100)")>  _
    Public Property posweight() As String
        Get
            Return Me._posweight
        End Get
        Set
            If (String.Equals(Me._posweight, value) = false) Then
                Me.SendPropertyChanging
                Me._posweight = value
                Me.SendPropertyChanged("posweight")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mesure", DbType:="VarChar(100)")>  _
    Public Property mesure() As String
        Get
            Return Me._mesure
        End Get
        Set
            If (String.Equals(Me._mesure, value) = false) Then
                Me.SendPropertyChanging
                Me._mesure = value
                Me.SendPropertyChanged("mesure")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GSTDiscount", DbType:="Float")>  _
    Public Property GSTDiscount() As System.Nullable(Of Double)
        Get
            Return Me._GSTDiscount
        End Get
        Set
            If (Me._GSTDiscount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GSTDiscount = value
                Me.SendPropertyChanged("GSTDiscount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WithoutGSTRate_New", DbType:="Float")>  _
    Public Property WithoutGSTRate_New() As System.Nullable(Of Double)
        Get
            Return Me._WithoutGSTRate_New
        End Get
        Set
            If (Me._WithoutGSTRate_New.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._WithoutGSTRate_New = value
                Me.SendPropertyChanged("WithoutGSTRate_New")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_withoutGSTTotal", DbType:="Float")>  _
    Public Property withoutGSTTotal() As System.Nullable(Of Double)
        Get
            Return Me._withoutGSTTotal
        End Get
        Set
            If (Me._withoutGSTTotal.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._withoutGSTTotal = value
                Me.SendPropertyChanged("withoutGSTTotal")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B2cTaxable", DbType:="Float")>  _
    Public Property B2cTaxable() As System.Nullable(Of Double)
        Get
            Return Me._B2cTaxable
        End Get
        Set
            If (Me._B2cTaxable.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._B2cTaxable = value
                Me.SendPropertyChanged("B2cTaxable")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="Int")>  _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set
            If (Me._Salesman_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kot_No", DbType:="Int")>  _
    Public Property Kot_No() As System.Nullable(Of Integer)
        Get
            Return Me._Kot_No
        End Get
        Set
            If (Me._Kot_No.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Kot_No = value
                Me.SendPropertyChanged("Kot_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Remark", DbType:="VarChar(MAX)")>  _
    Public Property Remark() As String
        Get
            Return Me._Remark
        End Get
        Set
            If (String.Equals(Me._Remark, value) = false) Then
                Me.SendPropertyChanging
                Me._Remark = value
                Me.SendPropertyChanged("Remark")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Purchase Invoice]")>  _
Partial Public Class Purchase_Invoice
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Invoice_ID As String
    
    Private _Reference As String
    
    Private _Vendor_Name As String
    
    Private _Advance As String
    
    Private _Grand_Total As System.Nullable(Of Double)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(MAX)")>  _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set
            If (String.Equals(Me._Invoice_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")>  _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set
            If (String.Equals(Me._Reference, value) = false) Then
                Me.SendPropertyChanging
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Vendor Name]", Storage:="_Vendor_Name", DbType:="VarChar(MAX)")>  _
    Public Property Vendor_Name() As String
        Get
            Return Me._Vendor_Name
        End Get
        Set
            If (String.Equals(Me._Vendor_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Vendor_Name = value
                Me.SendPropertyChanged("Vendor_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")>  _
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set
            If (String.Equals(Me._Advance, value) = false) Then
                Me.SendPropertyChanging
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>  _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set
            If (Me._Grand_Total.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Purchase Invoice Item List]")>  _
Partial Public Class Purchase_Invoice_Item_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Integer)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Invoice_Code As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Int")>  _
    Public Property Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="VarChar(MAX)")>  _
    Public Property Invoice_Code() As String
        Get
            Return Me._Invoice_Code
        End Get
        Set
            If (String.Equals(Me._Invoice_Code, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Int")>  _
    Public Property Last_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Purchase_Invoice_Order]")>  _
Partial Public Class Purchase_Invoice_Order
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Reference As String
    
    Private _Vendor_Name As String
    
    Private _Advance As String
    
    Private _Grand_Total As System.Nullable(Of Double)
    
    Private _Order_ID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")>  _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set
            If (String.Equals(Me._Reference, value) = false) Then
                Me.SendPropertyChanging
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Vendor Name]", Storage:="_Vendor_Name", DbType:="VarChar(MAX)")>  _
    Public Property Vendor_Name() As String
        Get
            Return Me._Vendor_Name
        End Get
        Set
            If (String.Equals(Me._Vendor_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Vendor_Name = value
                Me.SendPropertyChanged("Vendor_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")>  _
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set
            If (String.Equals(Me._Advance, value) = false) Then
                Me.SendPropertyChanging
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>  _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set
            If (Me._Grand_Total.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Order_ID", DbType:="VarChar(100)")>  _
    Public Property Order_ID() As String
        Get
            Return Me._Order_ID
        End Get
        Set
            If (String.Equals(Me._Order_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Order_ID = value
                Me.SendPropertyChanged("Order_ID")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Purchase_Invoice_Order_List]")>  _
Partial Public Class Purchase_Invoice_Order_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Integer)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Integer)
    
    Private _Order_Id As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Int")>  _
    Public Property Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Int")>  _
    Public Property Last_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Order_Id", DbType:="Int")>  _
    Public Property Order_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Order_Id
        End Get
        Set
            If (Me._Order_Id.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Order_Id = value
                Me.SendPropertyChanged("Order_Id")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Quotation]")>  _
Partial Public Class Quotation
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Quotation_ID As String
    
    Private _Reference As String
    
    Private _Business_Name As String
    
    Private _Billing_Address As String
    
    Private _Shipping_Address As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Advance As String
    
    Private _Eco__Ope__GSTTin As String
    
    Private _Eco__Merchant_Id As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Quotation ID]", Storage:="_Quotation_ID", DbType:="VarChar(50)")>  _
    Public Property Quotation_ID() As String
        Get
            Return Me._Quotation_ID
        End Get
        Set
            If (String.Equals(Me._Quotation_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Quotation_ID = value
                Me.SendPropertyChanged("Quotation_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")>  _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set
            If (String.Equals(Me._Reference, value) = false) Then
                Me.SendPropertyChanging
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")>  _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set
            If (String.Equals(Me._Business_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")>  _
    Public Property Billing_Address() As String
        Get
            Return Me._Billing_Address
        End Get
        Set
            If (String.Equals(Me._Billing_Address, value) = false) Then
                Me.SendPropertyChanging
                Me._Billing_Address = value
                Me.SendPropertyChanged("Billing_Address")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")>  _
    Public Property Shipping_Address() As String
        Get
            Return Me._Shipping_Address
        End Get
        Set
            If (String.Equals(Me._Shipping_Address, value) = false) Then
                Me.SendPropertyChanging
                Me._Shipping_Address = value
                Me.SendPropertyChanged("Shipping_Address")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")>  _
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set
            If (String.Equals(Me._Advance, value) = false) Then
                Me.SendPropertyChanging
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco_ Ope_ GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")>  _
    Public Property Eco__Ope__GSTTin() As String
        Get
            Return Me._Eco__Ope__GSTTin
        End Get
        Set
            If (String.Equals(Me._Eco__Ope__GSTTin, value) = false) Then
                Me.SendPropertyChanging
                Me._Eco__Ope__GSTTin = value
                Me.SendPropertyChanged("Eco__Ope__GSTTin")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco_ Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")>  _
    Public Property Eco__Merchant_Id() As String
        Get
            Return Me._Eco__Merchant_Id
        End Get
        Set
            If (String.Equals(Me._Eco__Merchant_Id, value) = false) Then
                Me.SendPropertyChanging
                Me._Eco__Merchant_Id = value
                Me.SendPropertyChanged("Eco__Merchant_Id")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Quotation_List]")>  _
Partial Public Class Quotation_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Double)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Quotation_ID As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Double)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Float")>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Quotation ID]", Storage:="_Quotation_ID", DbType:="Int")>  _
    Public Property Quotation_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Quotation_ID
        End Get
        Set
            If (Me._Quotation_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quotation_ID = value
                Me.SendPropertyChanged("Quotation_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Float")>  _
    Public Property Last_Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Sale Invoice]")>  _
Partial Public Class Sale_Invoice
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Invoice_ID As String
    
    Private _Invoice_Date As System.Nullable(Of Date)
    
    Private _Reference As String
    
    Private _Business_Name As String
    
    Private _Billing_Address As String
    
    Private _Shipping_Address As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Advance As String
    
    Private _Eco__Ope__GSTTin As String
    
    Private _Eco__Merchant_Id As String
    
    Private _Total_Taxable As System.Nullable(Of Double)
    
    Private _Total_CESS As System.Nullable(Of Double)
    
    Private _Grand_Total As System.Nullable(Of Double)
    
    Private _Month As String
    
    Private _Year As System.Nullable(Of Integer)
    
    Private _Ispaid As String
    
    Private _Is_Deleted As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")>  _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set
            If (String.Equals(Me._Invoice_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Date]", Storage:="_Invoice_Date", DbType:="Date")>  _
    Public Property Invoice_Date() As System.Nullable(Of Date)
        Get
            Return Me._Invoice_Date
        End Get
        Set
            If (Me._Invoice_Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Date = value
                Me.SendPropertyChanged("Invoice_Date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")>  _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set
            If (String.Equals(Me._Reference, value) = false) Then
                Me.SendPropertyChanging
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")>  _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set
            If (String.Equals(Me._Business_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")>  _
    Public Property Billing_Address() As String
        Get
            Return Me._Billing_Address
        End Get
        Set
            If (String.Equals(Me._Billing_Address, value) = false) Then
                Me.SendPropertyChanging
                Me._Billing_Address = value
                Me.SendPropertyChanged("Billing_Address")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")>  _
    Public Property Shipping_Address() As String
        Get
            Return Me._Shipping_Address
        End Get
        Set
            If (String.Equals(Me._Shipping_Address, value) = false) Then
                Me.SendPropertyChanging
                Me._Shipping_Address = value
                Me.SendPropertyChanged("Shipping_Address")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")>  _
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set
            If (String.Equals(Me._Advance, value) = false) Then
                Me.SendPropertyChanging
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco_ Ope_ GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")>  _
    Public Property Eco__Ope__GSTTin() As String
        Get
            Return Me._Eco__Ope__GSTTin
        End Get
        Set
            If (String.Equals(Me._Eco__Ope__GSTTin, value) = false) Then
                Me.SendPropertyChanging
                Me._Eco__Ope__GSTTin = value
                Me.SendPropertyChanged("Eco__Ope__GSTTin")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco_ Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")>  _
    Public Property Eco__Merchant_Id() As String
        Get
            Return Me._Eco__Merchant_Id
        End Get
        Set
            If (String.Equals(Me._Eco__Merchant_Id, value) = false) Then
                Me.SendPropertyChanging
                Me._Eco__Merchant_Id = value
                Me.SendPropertyChanged("Eco__Merchant_Id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>  _
    Public Property Total_Taxable() As System.Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set
            If (Me._Total_Taxable.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")>  _
    Public Property Total_CESS() As System.Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set
            If (Me._Total_CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>  _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set
            If (Me._Grand_Total.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Month", DbType:="VarChar(50)")>  _
    Public Property Month() As String
        Get
            Return Me._Month
        End Get
        Set
            If (String.Equals(Me._Month, value) = false) Then
                Me.SendPropertyChanging
                Me._Month = value
                Me.SendPropertyChanged("Month")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Year", DbType:="Int")>  _
    Public Property Year() As System.Nullable(Of Integer)
        Get
            Return Me._Year
        End Get
        Set
            If (Me._Year.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Year = value
                Me.SendPropertyChanged("Year")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ispaid", DbType:="VarChar(50)")>  _
    Public Property Ispaid() As String
        Get
            Return Me._Ispaid
        End Get
        Set
            If (String.Equals(Me._Ispaid, value) = false) Then
                Me.SendPropertyChanging
                Me._Ispaid = value
                Me.SendPropertyChanged("Ispaid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Is_Deleted", DbType:="Bit")>  _
    Public Property Is_Deleted() As System.Nullable(Of Boolean)
        Get
            Return Me._Is_Deleted
        End Get
        Set
            If (Me._Is_Deleted.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Is_Deleted = value
                Me.SendPropertyChanged("Is_Deleted")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Sale Invoice Item List]")>  _
Partial Public Class Sale_Invoice_Item_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Double)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Invoice_Code As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Double)
    
    Private _Salesman_ID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Float")>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="Int")>  _
    Public Property Invoice_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set
            If (Me._Invoice_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Float")>  _
    Public Property Last_Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="Int")>  _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set
            If (Me._Salesman_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Sale_Invoice_ReturnList]")>  _
Partial Public Class Sale_Invoice_ReturnList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As String
    
    Private _Description As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private __1_Rate As System.Nullable(Of Double)
    
    Private __1_Discount As System.Nullable(Of Double)
    
    Private _Quantity As System.Nullable(Of Double)
    
    Private _Total_Discount As System.Nullable(Of Double)
    
    Private _Taxable_Values As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CGST_Amt_ As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _SGST_Amt_ As System.Nullable(Of Double)
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _IGST_Amt_ As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _CESS_Amt_ As System.Nullable(Of Double)
    
    Private _Total_Amt_ As System.Nullable(Of Double)
    
    Private _Invoice_Code As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Last_Quantity As System.Nullable(Of Double)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set
            If (String.Equals(Me._Item, value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set
            If (Me.__1_Rate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set
            If (Me.__1_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="Float")>  _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set
            If (Me._Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set
            If (Me._Total_Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set
            If (Me._Taxable_Values.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set
            If (Me._CGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set
            If (Me._SGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set
            If (Me._IGST_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set
            If (Me._CESS_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set
            If (Me._Total_Amt_.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="Int")>  _
    Public Property Invoice_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set
            If (Me._Invoice_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="Float")>  _
    Public Property Last_Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set
            If (Me._Last_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[State]")>  _
Partial Public Class Stbltate
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _State As String
    
    Private _Tin As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_State", DbType:="VarChar(50)")>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            If (String.Equals(Me._State, value) = false) Then
                Me.SendPropertyChanging
                Me._State = value
                Me.SendPropertyChanged("State")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Tin", DbType:="VarChar(10)")>  _
    Public Property Tin() As String
        Get
            Return Me._Tin
        End Get
        Set
            If (String.Equals(Me._Tin, value) = false) Then
                Me.SendPropertyChanging
                Me._Tin = value
                Me.SendPropertyChanged("Tin")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[tblBusinessGroup]")>  _
Partial Public Class Tbl_BusinessGroup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _GroupName As String
    
    Private _CompanyCode As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GroupName", DbType:="VarChar(100)")>  _
    Public Property GroupName() As String
        Get
            Return Me._GroupName
        End Get
        Set
            If (String.Equals(Me._GroupName, value) = false) Then
                Me.SendPropertyChanging
                Me._GroupName = value
                Me.SendPropertyChanged("GroupName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_CompanyCode", DbType:="Int")>  _
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set
            If (Me._CompanyCode.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Item Group]")>  _
Partial Public Class Tbl_ItemGroup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _GroupName As String
    
    Private _CompanyCode As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Group Name]", Storage:="_GroupName", DbType:="VarChar(100)")>  _
    Public Property GroupName() As String
        Get
            Return Me._GroupName
        End Get
        Set
            If (String.Equals(Me._GroupName, value) = false) Then
                Me.SendPropertyChanging
                Me._GroupName = value
                Me.SendPropertyChanged("GroupName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_CompanyCode", DbType:="Int")>  _
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set
            If (Me._CompanyCode.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Staff_Master]")>  _
Partial Public Class Tbl_StaffMaster
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _Sr_No As System.Nullable(Of Integer)
    
    Private _P_Date As System.Nullable(Of Date)
    
    Private _Billing_Counter As String
    
    Private _UserName As System.Nullable(Of Integer)
    
    Private _Type As String
    
    Private _Amount As System.Nullable(Of Double)
    
    Private _Cr_Dr As String
    
    Private _Closing_Amount As System.Nullable(Of Double)
    
    Private _Opening_Amount As System.Nullable(Of Double)
    
    Private _Remark As String
    
    Private _Doc_No As String
    
    Private _Sift_No As System.Nullable(Of Integer)
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sr_No", DbType:="Int")>  _
    Public Property Sr_No() As System.Nullable(Of Integer)
        Get
            Return Me._Sr_No
        End Get
        Set
            If (Me._Sr_No.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sr_No = value
                Me.SendPropertyChanged("Sr_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_Date", DbType:="DateTime")>  _
    Public Property P_Date() As System.Nullable(Of Date)
        Get
            Return Me._P_Date
        End Get
        Set
            If (Me._P_Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._P_Date = value
                Me.SendPropertyChanged("P_Date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Billing_Counter", DbType:="VarChar(100)")>  _
    Public Property Billing_Counter() As String
        Get
            Return Me._Billing_Counter
        End Get
        Set
            If (String.Equals(Me._Billing_Counter, value) = false) Then
                Me.SendPropertyChanging
                Me._Billing_Counter = value
                Me.SendPropertyChanged("Billing_Counter")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserName", DbType:="Int")>  _
    Public Property UserName() As System.Nullable(Of Integer)
        Get
            Return Me._UserName
        End Get
        Set
            If (Me._UserName.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._UserName = value
                Me.SendPropertyChanged("UserName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="Float")>  _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set
            If (Me._Amount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cr_Dr", DbType:="VarChar(10)")>  _
    Public Property Cr_Dr() As String
        Get
            Return Me._Cr_Dr
        End Get
        Set
            If (String.Equals(Me._Cr_Dr, value) = false) Then
                Me.SendPropertyChanging
                Me._Cr_Dr = value
                Me.SendPropertyChanged("Cr_Dr")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Closing_Amount", DbType:="Float")>  _
    Public Property Closing_Amount() As System.Nullable(Of Double)
        Get
            Return Me._Closing_Amount
        End Get
        Set
            If (Me._Closing_Amount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Closing_Amount = value
                Me.SendPropertyChanged("Closing_Amount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Opening_Amount", DbType:="Float")>  _
    Public Property Opening_Amount() As System.Nullable(Of Double)
        Get
            Return Me._Opening_Amount
        End Get
        Set
            If (Me._Opening_Amount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Opening_Amount = value
                Me.SendPropertyChanged("Opening_Amount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Remark", DbType:="VarChar(MAX)")>  _
    Public Property Remark() As String
        Get
            Return Me._Remark
        End Get
        Set
            If (String.Equals(Me._Remark, value) = false) Then
                Me.SendPropertyChanging
                Me._Remark = value
                Me.SendPropertyChanged("Remark")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doc_No", DbType:="VarChar(100)")>  _
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set
            If (String.Equals(Me._Doc_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sift_No", DbType:="Int")>  _
    Public Property Sift_No() As System.Nullable(Of Integer)
        Get
            Return Me._Sift_No
        End Get
        Set
            If (Me._Sift_No.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sift_No = value
                Me.SendPropertyChanged("Sift_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[HSN]")>  _
Partial Public Class tblHSN
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _HSN_Code As String
    
    Private _Description As String
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HSN_Code", DbType:="VarChar(50)")>  _
    Public Property HSN_Code() As String
        Get
            Return Me._HSN_Code
        End Get
        Set
            If (String.Equals(Me._HSN_Code, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_Code = value
                Me.SendPropertyChanged("HSN_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Payment_Option]")>  _
Partial Public Class tblPaymentOption
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _Invoice_ID As String
    
    Private _PayType As String
    
    Private _Amount As System.Nullable(Of Double)
    
    Private _Detail As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Tra_ID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Invoice_ID", DbType:="VarChar(50)")>  _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set
            If (String.Equals(Me._Invoice_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PayType", DbType:="VarChar(50)")>  _
    Public Property PayType() As String
        Get
            Return Me._PayType
        End Get
        Set
            If (String.Equals(Me._PayType, value) = false) Then
                Me.SendPropertyChanging
                Me._PayType = value
                Me.SendPropertyChanged("PayType")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="Float")>  _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set
            If (Me._Amount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Detail", DbType:="VarChar(MAX)")>  _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set
            If (String.Equals(Me._Detail, value) = false) Then
                Me.SendPropertyChanging
                Me._Detail = value
                Me.SendPropertyChanged("Detail")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(100)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Tra_ID", DbType:="VarChar(100)")>  _
    Public Property Tra_ID() As String
        Get
            Return Me._Tra_ID
        End Get
        Set
            If (String.Equals(Me._Tra_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Tra_ID = value
                Me.SendPropertyChanged("Tra_ID")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Receipt]")>  _
Partial Public Class tblReceipt
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _BusinessName As System.Nullable(Of Integer)
    
    Private _Date As System.Nullable(Of Date)
    
    Private _Amount As System.Nullable(Of Double)
    
    Private _PaymentMethod As String
    
    Private _CompanyCode As System.Nullable(Of Integer)
    
    Private _ReceiptNumber As String
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Invoice_No As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_BusinessName", DbType:="Int")>  _
    Public Property BusinessName() As System.Nullable(Of Integer)
        Get
            Return Me._BusinessName
        End Get
        Set
            If (Me._BusinessName.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._BusinessName = value
                Me.SendPropertyChanged("BusinessName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Date", DbType:="Date")>  _
    Public Property [Date]() As System.Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set
            If (Me._Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Date = value
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="Float")>  _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set
            If (Me._Amount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Payment Method]", Storage:="_PaymentMethod", DbType:="VarChar(50)")>  _
    Public Property PaymentMethod() As String
        Get
            Return Me._PaymentMethod
        End Get
        Set
            If (String.Equals(Me._PaymentMethod, value) = false) Then
                Me.SendPropertyChanging
                Me._PaymentMethod = value
                Me.SendPropertyChanged("PaymentMethod")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_CompanyCode", DbType:="Int")>  _
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set
            If (Me._CompanyCode.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Receipt Number]", Storage:="_ReceiptNumber", DbType:="VarChar(100)")>  _
    Public Property ReceiptNumber() As String
        Get
            Return Me._ReceiptNumber
        End Get
        Set
            If (String.Equals(Me._ReceiptNumber, value) = false) Then
                Me.SendPropertyChanging
                Me._ReceiptNumber = value
                Me.SendPropertyChanged("ReceiptNumber")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(100)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Invoice_No", DbType:="VarChar(50)")>  _
    Public Property Invoice_No() As String
        Get
            Return Me._Invoice_No
        End Get
        Set
            If (String.Equals(Me._Invoice_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_No = value
                Me.SendPropertyChanged("Invoice_No")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
