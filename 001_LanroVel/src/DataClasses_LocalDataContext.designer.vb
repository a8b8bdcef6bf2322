Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[SalesMan_Master]")>  _
Public Class tblSalesMan_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _Salesman_ID As Integer
    
    Private _Saleman_Name As String
    
    Private _Moblie_No As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Private _Counter_Name As String
    
    Private _User_ID As System.Nullable(Of Integer)
    
    Private _Saleman_Code As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property Salesman_ID() As Integer
        Get
            Return Me._Salesman_ID
        End Get
        Set
            If ((Me._Salesman_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Saleman_Name", DbType:="varchar(250)")>  _
    Public Property Saleman_Name() As String
        Get
            Return Me._Saleman_Name
        End Get
        Set
            If (String.Equals(Me._Saleman_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Saleman_Name = value
                Me.SendPropertyChanged("Saleman_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Moblie_No", DbType:="varchar(50)")>  _
    Public Property Moblie_No() As String
        Get
            Return Me._Moblie_No
        End Get
        Set
            If (String.Equals(Me._Moblie_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Moblie_No = value
                Me.SendPropertyChanged("Moblie_No")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Saleman_Code", DbType:="varchar(50)")>  _
    Public Property Saleman_Code() As String
        Get
            Return Me._Saleman_Code
        End Get
        Set
            If (String.Equals(Me._Saleman_Code, value) = false) Then
                Me.SendPropertyChanging
                Me._Saleman_Code = value
                Me.SendPropertyChanged("Saleman_Code")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Table_Master]")>  _
Public Class tblTable_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _Table_ID As Integer
    
    Private _Table_Name As String
    
    Private _Capacity As System.Nullable(Of Integer)
    
    Private _Type As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Private _Waiter_ID As System.Nullable(Of Integer)
    
    Private _Captain_ID As System.Nullable(Of Integer)
    
    Private _Waiter_Name As String
    
    Private _Captain_Name As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Table_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property Table_ID() As Integer
        Get
            Return Me._Table_ID
        End Get
        Set
            If ((Me._Table_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Table_ID = value
                Me.SendPropertyChanged("Table_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Table_Name", DbType:="varchar(50)")>  _
    Public Property Table_Name() As String
        Get
            Return Me._Table_Name
        End Get
        Set
            If (String.Equals(Me._Table_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Table_Name = value
                Me.SendPropertyChanged("Table_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Capacity", DbType:="int")>  _
    Public Property Capacity() As System.Nullable(Of Integer)
        Get
            Return Me._Capacity
        End Get
        Set
            If (Me._Capacity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Capacity = value
                Me.SendPropertyChanged("Capacity")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="varchar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Waiter_ID", DbType:="int")>  _
    Public Property Waiter_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Waiter_ID
        End Get
        Set
            If (Me._Waiter_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Waiter_ID = value
                Me.SendPropertyChanged("Waiter_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_ID", DbType:="int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Waiter_Name", DbType:="varchar(50)")>  _
    Public Property Waiter_Name() As String
        Get
            Return Me._Waiter_Name
        End Get
        Set
            If (String.Equals(Me._Waiter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Waiter_Name = value
                Me.SendPropertyChanged("Waiter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_Name", DbType:="varchar(50)")>  _
    Public Property Captain_Name() As String
        Get
            Return Me._Captain_Name
        End Get
        Set
            If (String.Equals(Me._Captain_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Captain_Name = value
                Me.SendPropertyChanged("Captain_Name")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Captain_Master")>  _
Public Class tblCaptain_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _Captain_ID As Integer
    
    Private _Captain_Name As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property Captain_ID() As Integer
        Get
            Return Me._Captain_ID
        End Get
        Set
            If ((Me._Captain_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Captain_ID = value
                Me.SendPropertyChanged("Captain_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_Name", DbType:="varchar(50)")>  _
    Public Property Captain_Name() As String
        Get
            Return Me._Captain_Name
        End Get
        Set
            If (String.Equals(Me._Captain_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Captain_Name = value
                Me.SendPropertyChanged("Captain_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Waiter_Master")>  _
Public Class tblWaiter_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _Waiter_ID As Integer
    
    Private _Waiter_Name As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Waiter_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property Waiter_ID() As Integer
        Get
            Return Me._Waiter_ID
        End Get
        Set
            If ((Me._Waiter_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Waiter_ID = value
                Me.SendPropertyChanged("Waiter_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Waiter_Name", DbType:="varchar(50)")>  _
    Public Property Waiter_Name() As String
        Get
            Return Me._Waiter_Name
        End Get
        Set
            If (String.Equals(Me._Waiter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Waiter_Name = value
                Me.SendPropertyChanged("Waiter_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Order_Type")>  _
Public Class tblOrder_Type
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _OrderType_ID As Integer
    
    Private _Ordertype_name As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OrderType_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property OrderType_ID() As Integer
        Get
            Return Me._OrderType_ID
        End Get
        Set
            If ((Me._OrderType_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._OrderType_ID = value
                Me.SendPropertyChanged("OrderType_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ordertype_name", DbType:="varchar(50)")>  _
    Public Property Ordertype_name() As String
        Get
            Return Me._Ordertype_name
        End Get
        Set
            If (String.Equals(Me._Ordertype_name, value) = false) Then
                Me.SendPropertyChanging
                Me._Ordertype_name = value
                Me.SendPropertyChanged("Ordertype_name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TableCategory_Master")>  _
Public Class tblTableCategory_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _Captain_ID As Integer
    
    Private _Captain_Name As String
    
    Private _Company_ID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ID() As Integer
        Get
            Return Me._Captain_ID
        End Get
        Set
            If ((Me._Captain_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Captain_ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Captain_Name", DbType:="varchar(MAX)")>  _
    Public Property Category_Name() As String
        Get
            Return Me._Captain_Name
        End Get
        Set
            If (String.Equals(Me._Captain_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Captain_Name = value
                Me.SendPropertyChanged("Category_Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")>  _
    Public Property Company_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_Id")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[DataBaseBakup_Path]")>  _
Public Class tblDatabase_Backup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _Backup_Path As String
    
    Private _Company_Id As System.Nullable(Of Integer)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Backup_Path", DbType:="varchar(MAX)")>  _
    Public Property Backup_Path() As String
        Get
            Return Me._Backup_Path
        End Get
        Set
            If (String.Equals(Me._Backup_Path, value) = false) Then
                Me.SendPropertyChanging
                Me._Backup_Path = value
                Me.SendPropertyChanged("Backup_Path")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Id", DbType:="int")>  _
    Public Property Company_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Id
        End Get
        Set
            If (Me._Company_Id.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Id = value
                Me.SendPropertyChanged("Company_Id")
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
