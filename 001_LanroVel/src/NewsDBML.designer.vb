Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions


Partial Public Class NewsDBMLDataContext
    Inherits System.Data.Linq.DataContext
    
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
    
    Public Sub New()
        MyBase.New(Global.LanroVel.My.MySettings.Default.DrateNex_OfficeConnectionString, mappingSource)
    End Sub
    
    Public ReadOnly Property Itemslinqtables() As System.Data.Linq.Table(Of Itemslinqtable)
        Get
            Return Me.GetTable(Of Itemslinqtable)
        End Get
    End Property
    
    Public ReadOnly Property tblCaptain_Masters() As System.Data.Linq.Table(Of tblCaptain_Master)
        Get
            Return Me.GetTable(Of tblCaptain_Master)
        End Get
    End Property
    
    Public ReadOnly Property tblExpenses() As System.Data.Linq.Table(Of tblExpense)
        Get
            Return Me.GetTable(Of tblExpense)
        End Get
    End Property
    
    Public ReadOnly Property tblinventoryledgers() As System.Data.Linq.Table(Of tblinventoryledger)
        Get
            Return Me.GetTable(Of tblinventoryledger)
        End Get
    End Property
    
    Public ReadOnly Property TblLogins() As System.Data.Linq.Table(Of TblLogin)
        Get
            Return Me.GetTable(Of TblLogin)
        End Get
    End Property
    
    Public ReadOnly Property tblOrder_Types() As System.Data.Linq.Table(Of tblOrder_Type)
        Get
            Return Me.GetTable(Of tblOrder_Type)
        End Get
    End Property
    
    Public ReadOnly Property tblSalesMan_Masters() As System.Data.Linq.Table(Of tblSalesMan_Master)
        Get
            Return Me.GetTable(Of tblSalesMan_Master)
        End Get
    End Property
    
    Public ReadOnly Property tblTable_Masters() As System.Data.Linq.Table(Of tblTable_Master)
        Get
            Return Me.GetTable(Of tblTable_Master)
        End Get
    End Property
    
    Public ReadOnly Property tblTableCategory_Masters() As System.Data.Linq.Table(Of tblTableCategory_Master)
        Get
            Return Me.GetTable(Of tblTableCategory_Master)
        End Get
    End Property
    
    Public ReadOnly Property tblWaiter_Masters() As System.Data.Linq.Table(Of tblWaiter_Master)
        Get
            Return Me.GetTable(Of tblWaiter_Master)
        End Get
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Item]")>  _
Partial Public Class Itemslinqtable
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item_Name As String
    
    Private _Type As String
    
    Private _HSN_SAC As String
    
    Private _SKU_Barcode As String
    
    Private _IGST As System.Nullable(Of Double)
    
    Private _SGST As System.Nullable(Of Double)
    
    Private _CGST As System.Nullable(Of Double)
    
    Private _CESS As System.Nullable(Of Double)
    
    Private _Selling_Price As System.Nullable(Of Double)
    
    Private _Purchase_Price As System.Nullable(Of Double)
    
    Private _Discount As System.Nullable(Of Double)
    
    Private _Description As String
    
    Private _Company_Code As System.Nullable(Of Integer)
    
    Private _ExpireDate As System.Nullable(Of Date)
    
    Private _Sell_Include_Tax As System.Nullable(Of Boolean)
    
    Private _Purchase_Include_Tax As System.Nullable(Of Boolean)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpireDate", DbType:="Date")>  _
    Public Property ExpireDate() As System.Nullable(Of Date)
        Get
            Return Me._ExpireDate
        End Get
        Set
            If (Me._ExpireDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ExpireDate = value
                Me.SendPropertyChanged("ExpireDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sell Include Tax]", Storage:="_Sell_Include_Tax", DbType:="Bit")>  _
    Public Property Sell_Include_Tax() As System.Nullable(Of Boolean)
        Get
            Return Me._Sell_Include_Tax
        End Get
        Set
            If (Me._Sell_Include_Tax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sell_Include_Tax = value
                Me.SendPropertyChanged("Sell_Include_Tax")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Include Tax]", Storage:="_Purchase_Include_Tax", DbType:="Bit")>  _
    Public Property Purchase_Include_Tax() As System.Nullable(Of Boolean)
        Get
            Return Me._Purchase_Include_Tax
        End Get
        Set
            If (Me._Purchase_Include_Tax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Purchase_Include_Tax = value
                Me.SendPropertyChanged("Purchase_Include_Tax")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[tblExpenses]")>  _
Partial Public Class tblExpense
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _ExpenseID As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Expense ID]", Storage:="_ExpenseID", DbType:="VarChar(50)")>  _
    Public Property ExpenseID() As String
        Get
            Return Me._ExpenseID
        End Get
        Set
            If (String.Equals(Me._ExpenseID, value) = false) Then
                Me.SendPropertyChanging
                Me._ExpenseID = value
                Me.SendPropertyChanged("ExpenseID")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[tblinventoryledger]")>  _
Partial Public Class tblinventoryledger
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _Item As System.Nullable(Of Integer)
    
    Private _Sold As System.Nullable(Of Integer)
    
    Private _Purchased As System.Nullable(Of Integer)
    
    Private _Available As System.Nullable(Of Integer)
    
    Private _Date As System.Nullable(Of Date)
    
    Private _Type As String
    
    Private _Doc_No As String
    
    Private _Note As String
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sold", DbType:="Int")>  _
    Public Property Sold() As System.Nullable(Of Integer)
        Get
            Return Me._Sold
        End Get
        Set
            If (Me._Sold.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sold = value
                Me.SendPropertyChanged("Sold")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Purchased", DbType:="Int")>  _
    Public Property Purchased() As System.Nullable(Of Integer)
        Get
            Return Me._Purchased
        End Get
        Set
            If (Me._Purchased.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Purchased = value
                Me.SendPropertyChanged("Purchased")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Available", DbType:="Int")>  _
    Public Property Available() As System.Nullable(Of Integer)
        Get
            Return Me._Available
        End Get
        Set
            If (Me._Available.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Available = value
                Me.SendPropertyChanged("Available")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Note", DbType:="VarChar(200)")>  _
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
Partial Public Class TblLogin
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _id As Integer
    
    Private _UserName As String
    
    Private _Adjust_Pwd As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Adjust_Pwd", DbType:="VarChar(50)")>  _
    Public Property Adjust_Pwd() As String
        Get
            Return Me._Adjust_Pwd
        End Get
        Set
            If (String.Equals(Me._Adjust_Pwd, value) = false) Then
                Me.SendPropertyChanging
                Me._Adjust_Pwd = value
                Me.SendPropertyChanged("Adjust_Pwd")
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
