' Maps two SQL Server tables, dbo.[Kot_EntryList] and dbo.[Kot_Entry], onto LINQ to SQL entity
' classes through Table and Column attributes, so a DataContext can query, insert and update their
' rows as objects. Each class holds one private field per column and exposes it through a property
' whose setter does nothing when handed an equal value, and otherwise raises PropertyChanging,
' writes the field, then raises PropertyChanged with the property name. The DataContext change
' tracker and any data-bound UI learn of edits only through those two events. Neither class
' computes anything: rates, tax amounts, totals and quantities are stored exactly as callers
' assign them.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Rows of dbo.[Kot_EntryList] load as instances of this class through a DataContext, for example
''' GetTable(Of Kot_EntryList). No column sets UpdateCheck, so every column keeps the LINQ to SQL
''' default, UpdateCheck.Always. The original value of each column is therefore part of the WHERE
''' clause of each UPDATE, and a row that someone else changed after it was loaded raises
''' ChangeConflictException on SubmitChanges.
''' </summary>
<Table(Name:="dbo.[Kot_EntryList]")> _
Public Class Kot_EntryList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event of every
    ''' instance. A listener cannot tell from this event which property is about to change; only the
    ''' later PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each Column attribute names its backing field by string through Storage. LINQ to SQL writes
    ''' loaded values straight into that field and bypasses the setter, so no change events fire
    ''' while rows are materialized. Renaming a field without also editing its Storage string breaks
    ''' the mapping at runtime, not at compile time.
    ''' </summary>
    Private _id As Integer

    ''' <summary>
    ''' String fields hold Nothing for SQL NULL. Nothing and an empty string are distinct values
    ''' here and are saved differently.
    ''' </summary>
    Private _Item As String

    Private _Description As String

    Private _Type As String

    Private _HSN_SAC As String

    ''' <summary>
    ''' A Nullable(Of Double) with no value round-trips as SQL NULL. A float column maps to binary
    ''' Double, so stored amounts carry binary rounding: 0.1 + 0.2 is kept as 0.30000000000000004,
    ''' not an exact 0.3.
    ''' </summary>
    Private _Quantity As System.Nullable(Of Double)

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

    ''' <summary>
    ''' Nullable Integer here, while Kot_Entry keeps its invoice identifier as a varchar string.
    ''' Matching the two needs a conversion in the query.
    ''' </summary>
    Private _Invoice_Code As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Saving As System.Nullable(Of Double)

    ''' <summary>
    ''' Backs the mesure property. With no Name in its Column attribute, the column name comes from
    ''' the property name.
    ''' </summary>
    Private _mesure As String

    Private _Salesman_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Kot_Entry stores its matching number in a property spelled KotNo. Neither class declares an
    ''' association, so rows of the two tables are linked only by explicit joins written in queries.
    ''' </summary>
    Private _Kot_No As System.Nullable(Of Integer)

    Private _Remark As String

    Private _Status As String

    Private _Quantity_New As System.Nullable(Of Double)

    Private _Quantity_Pending As System.Nullable(Of Double)

    ''' <summary>
    ''' Backs StartDate, although the database column is Start_Date; the Name in the Column
    ''' attribute bridges the two.
    ''' </summary>
    Private _StartDate As System.Nullable(Of Date)

    Private _End_date As System.Nullable(Of Date)

    Private _Status_KotNo As String

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create an instance for each loaded
    ''' row. Every field starts as Nothing, and _id starts as 0 until an insert fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsDbGenerated keeps id out of the INSERT statement, and AutoSync.OnInsert copies the
    ''' IDENTITY value the server generates back into _id once SubmitChanges inserts the row. As
    ''' primary key, id also decides object identity in the DataContext cache. Changing it on an
    ''' attached entity is refused when changes are submitted.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Integer equality. Reassigning the current id raises no events and leaves the entity
            ' unmarked as modified.
            If ((Me._id = value) = False) Then
                ' PropertyChanging must fire before the field is written. LINQ to SQL uses this
                ' event to snapshot the entity's original values for change tracking and the
                ' UPDATE WHERE clause, and a write before the event would lose the original value.
                Me.SendPropertyChanging()
                Me._id = value
                ' The name passed here is the property name, not the column name, so bindings
                ' listen for "id".
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) in DbType affects only schema generation and parameter typing. The setter
    ''' places no length limit on the string.
    ''' </summary>
    <Column(Storage:="_Item", DbType:="VarChar(MAX)")> _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals is ordinal, case-sensitive and null-safe. "Tea" to "TEA" counts
            ' as a change and raises both events, Nothing to Nothing does not, and Nothing to ""
            ' does.
            If (String.Equals(Me._Item, value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Column(Storage:="_Description", DbType:="VarChar(MAX)")> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = False) Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    <Column(Storage:="_Type", DbType:="VarChar(MAX)")> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Type, value) = False) Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Columns whose SQL names hold spaces, slashes or dots are given in brackets through Name.
    ''' Queries always refer to the property name HSN_SAC, and the brackets appear only in generated
    ''' SQL.
    ''' </summary>
    <Column(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")> _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HSN_SAC, value) = False) Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing ties Quantity to the rate, discount or amount columns. Callers recalculate the
    ''' dependent values themselves.
    ''' </summary>
    <Column(Storage:="_Quantity", DbType:="float")> _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable Equals treats two empty values as equal and an empty value against any
            ' number as unequal. Setting Nothing over Nothing raises no events, while Nothing over
            ' 2.0 does. Comparing 2.5 with 2.5 is an exact Double match.
            If (Me._Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name begins with an underscore, and the field adds one more. Both spellings
    ''' must stay in step with the Storage string.
    ''' </summary>
    <Column(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="float")> _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Rate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property

    <Column(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="float")> _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total_Discount is stored, not derived from _1_Discount and Quantity. A saved row can
    ''' disagree with its own per-unit figures if a caller updates only one of them.
    ''' </summary>
    <Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <Column(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="float")> _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Taxable_Values.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property

    <Column(Storage:="_CGST", DbType:="float")> _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Tax percentage and tax amount are separate columns, and no setter recomputes CGST_Amt_ when
    ''' CGST or Taxable_Values changes. With CGST at 9 and Taxable_Values at 200, the stored amount
    ''' is whatever the caller writes, for example 18.
    ''' </summary>
    <Column(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="float")> _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_SGST", DbType:="float")> _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType spellings alternate between "float" and "Float" across columns. Both describe the
    ''' same SQL type.
    ''' </summary>
    <Column(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")> _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_IGST", DbType:="Float")> _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The IGST pair follows the same pattern as CGST and SGST. Each amount is stored independently
    ''' of its percentage.
    ''' </summary>
    <Column(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")> _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_CESS", DbType:="Float")> _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    <Column(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")> _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total_Amt_ is not summed from the taxable value and the tax amounts. Whatever figure the
    ''' caller assigns is what is stored and reported.
    ''' </summary>
    <Column(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")> _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The bracketed Name maps the property to the SQL column [Invoice Code] while the property
    ''' drops the space.
    ''' </summary>
    <Column(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="int")> _
    Public Property Invoice_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Invoice_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Company_Code appears in both tables with the same column name, type and nullability, and it
    ''' is the shared column that queries can filter on.
    ''' </summary>
    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Column(Storage:="_Saving", DbType:="float")> _
    Public Property Saving() As System.Nullable(Of Double)
        Get
            Return Me._Saving
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Saving.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Saving = value
                Me.SendPropertyChanged("Saving")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The varchar(100) limit is not checked in the setter. A longer string reaches the database
    ''' unchanged when changes are submitted, and any error is raised there.
    ''' </summary>
    <Column(Storage:="_mesure", DbType:="varchar(100)")> _
    Public Property mesure() As String
        Get
            Return Me._mesure
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mesure, value) = False) Then
                Me.SendPropertyChanging()
                Me._mesure = value
                Me.SendPropertyChanged("mesure")
            End If
        End Set
    End Property

    <Column(Storage:="_Salesman_ID", DbType:="Int")> _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Salesman_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kot_No is an ordinary nullable column, not a key. Nothing here prevents duplicates or an
    ''' empty value.
    ''' </summary>
    <Column(Storage:="_Kot_No", DbType:="int")> _
    Public Property Kot_No() As System.Nullable(Of Integer)
        Get
            Return Me._Kot_No
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Kot_No.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Kot_No = value
                Me.SendPropertyChanged("Kot_No")
            End If
        End Set
    End Property

    <Column(Storage:="_Remark", DbType:="VarChar(MAX)")> _
    Public Property Remark() As String
        Get
            Return Me._Remark
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Remark, value) = False) Then
                Me.SendPropertyChanging()
                Me._Remark = value
                Me.SendPropertyChanged("Remark")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Status is free text limited only by varchar(50) in the database. No set of allowed values is
    ''' enforced by this class.
    ''' </summary>
    <Column(Storage:="_Status", DbType:="varchar(50)")> _
    Public Property Status() As String
        Get
            Return Me._Status
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Status, value) = False) Then
                Me.SendPropertyChanging()
                Me._Status = value
                Me.SendPropertyChanged("Status")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity_New and Quantity_Pending are independent stored numbers. No setter keeps them
    ''' consistent with Quantity or with each other.
    ''' </summary>
    <Column(Storage:="_Quantity_New", DbType:="float")> _
    Public Property Quantity_New() As System.Nullable(Of Double)
        Get
            Return Me._Quantity_New
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Quantity_New.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity_New = value
                Me.SendPropertyChanged("Quantity_New")
            End If
        End Set
    End Property

    <Column(Storage:="_Quantity_Pending", DbType:="float")> _
    Public Property Quantity_Pending() As System.Nullable(Of Double)
        Get
            Return Me._Quantity_Pending
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Quantity_Pending.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity_Pending = value
                Me.SendPropertyChanged("Quantity_Pending")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL datetime accepts dates from 1753-01-01 onward. A Date such as Date.MinValue (year 1)
    ''' assigned here fails with an overflow when changes are submitted, while Nothing is stored as
    ''' NULL.
    ''' </summary>
    <Column(Name:="Start_Date", Storage:="_StartDate", DbType:="datetime")> _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._StartDate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._StartDate = value
                Me.SendPropertyChanged("StartDate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like StartDate, End_date can be set before StartDate or without it. No ordering between the
    ''' two dates is checked.
    ''' </summary>
    <Column(Storage:="_End_date", DbType:="datetime")> _
    Public Property End_date() As System.Nullable(Of Date)
        Get
            Return Me._End_date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._End_date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._End_date = value
                Me.SendPropertyChanged("End_date")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A string column distinct from the integer Kot_No. The two are stored separately and neither
    ''' is derived from the other.
    ''' </summary>
    <Column(Storage:="_Status_KotNo", DbType:="varchar(50)")> _
    Public Property Status_KotNo() As String
        Get
            Return Me._Status_KotNo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Status_KotNo, value) = False) Then
                Me.SendPropertyChanging()
                Me._Status_KotNo = value
                Me.SendPropertyChanged("Status_KotNo")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These two events implement the interfaces LINQ to SQL and data binding look for. If nothing
    ''' has subscribed, RaiseEvent in VB does nothing, so setters work on detached instances too.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter calls this before writing its field. An override that throws here aborts the
    ''' assignment and leaves the old value in place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Called after the field is written, so handlers that read the property already see the new
    ''' value. A new event-args object is built on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class

''' <summary>
''' Maps dbo.[Kot_Entry]. It follows the same mapping pattern, default UpdateCheck and event order
''' as Kot_EntryList, but it declares no association to it.
''' </summary>
<Table(Name:="dbo.[Kot_Entry]")> _
Public Class Kot_Entry
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all Kot_Entry instances, with the same empty property name as the Kot_EntryList
    ''' copy.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    ''' <summary>
    ''' A varchar(50) string, unlike the nullable Integer Invoice_Code kept on list rows.
    ''' </summary>
    Private _Invoice_ID As String

    ''' <summary>
    ''' Holds an Integer despite the property's name, and maps to an int column called [Business
    ''' Name].
    ''' </summary>
    Private _Business_Name As System.Nullable(Of Integer)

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

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Salesman_ID As System.Nullable(Of Integer)

    Private _Table_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The field is _OrderType_Id, but the property is OrderType, and that property name is what
    ''' fixes the SQL column name.
    ''' </summary>
    Private _OrderType_Id As String

    Private _Captain_ID As System.Nullable(Of Integer)

    Private _Waiter_Id As System.Nullable(Of Integer)

    Private _Kot_StartDate As System.Nullable(Of Date)

    Private _Status As String

    Private _Kot_EndDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Written KotNo here and Kot_No on list rows. Joins between the tables have to name each
    ''' spelling on its own side.
    ''' </summary>
    Private _KotNo As System.Nullable(Of Integer)

    ''' <summary>
    ''' The public parameterless constructor is required for LINQ to SQL materialization. id stays 0
    ''' until an insert returns the identity value.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' A database-generated IDENTITY key synced back after insert, exactly as on Kot_EntryList.
    ''' Callers must not assign it for new rows.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bracketed because the SQL column name contains a space. At most 50 characters fit, though
    ''' the setter does not check length.
    ''' </summary>
    <Column(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")> _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Invoice_ID, value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An int column. Assigning Nothing stores NULL.
    ''' </summary>
    <Column(Name:="[Business Name]", Storage:="_Business_Name", DbType:="int")> _
    Public Property Business_Name() As System.Nullable(Of Integer)
        Get
            Return Me._Business_Name
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Business_Name.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property

    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Header totals here are separate columns. Nothing recomputes them from the rows of
    ''' dbo.[Kot_EntryList] when those rows change.
    ''' </summary>
    <Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <Column(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")> _
    Public Property Total_Taxable() As System.Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Taxable.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total_Tax is not checked against Total_IGST + Total_SGST + Total_CGST + Total_CESS. With 9,
    ''' 9, 0 and 0 stored, Total_Tax can still hold any value a caller writes.
    ''' </summary>
    <Column(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")> _
    Public Property Total_Tax() As System.Nullable(Of Double)
        Get
            Return Me._Total_Tax
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Tax.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Tax = value
                Me.SendPropertyChanged("Total_Tax")
            End If
        End Set
    End Property

    <Column(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")> _
    Public Property Total_IGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_IGST = value
                Me.SendPropertyChanged("Total_IGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")> _
    Public Property Total_SGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_SGST = value
                Me.SendPropertyChanged("Total_SGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")> _
    Public Property Total_CGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CGST = value
                Me.SendPropertyChanged("Total_CGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")> _
    Public Property Total_CESS() As System.Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Grand_Total and Total_Invoice are two independent stored figures. Neither setter reads or
    ''' updates the other.
    ''' </summary>
    <Column(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")> _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Grand_Total.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property

    <Column(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="float")> _
    Public Property Total_Invoice() As System.Nullable(Of Double)
        Get
            Return Me._Total_Invoice
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Invoice.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Invoice = value
                Me.SendPropertyChanged("Total_Invoice")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Counter_Name is varchar(100) and the only free-text identity column on the header apart from
    ''' Invoice_ID and OrderType.
    ''' </summary>
    <Column(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' User_ID, Salesman_ID, Table_ID, Captain_ID and Waiter_Id are plain nullable ints with no
    ''' association attributes. Looking up the records they refer to takes explicit queries.
    ''' </summary>
    <Column(Storage:="_User_ID", DbType:="int")> _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Salesman_ID", DbType:="int")> _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Salesman_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Table_ID", DbType:="int")> _
    Public Property Table_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Table_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Table_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Table_ID = value
                Me.SendPropertyChanged("Table_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name in the attribute, the SQL column is taken from the property name OrderType, not
    ''' from the field _OrderType_Id. Renaming the property would silently remap it to another
    ''' column.
    ''' </summary>
    <Column(Storage:="_OrderType_Id", DbType:="VarChar(100)")> _
    Public Property OrderType() As String
        Get
            Return Me._OrderType_Id
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OrderType_Id, value) = False) Then
                Me.SendPropertyChanging()
                Me._OrderType_Id = value
                ' The event carries the property name OrderType, matching what bindings and the
                ' change tracker see.
                Me.SendPropertyChanged("OrderType")
            End If
        End Set
    End Property

    <Column(Storage:="_Captain_ID", DbType:="int")> _
    Public Property Captain_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Captain_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Captain_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Captain_ID = value
                Me.SendPropertyChanged("Captain_ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Waiter_Id", DbType:="int")> _
    Public Property Waiter_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Waiter_Id
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Waiter_Id.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Waiter_Id = value
                Me.SendPropertyChanged("Waiter_Id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same SQL datetime range limit applies. A value before 1753 fails when changes are
    ''' submitted.
    ''' </summary>
    <Column(Storage:="_Kot_StartDate", DbType:="datetime")> _
    Public Property Kot_StartDate() As System.Nullable(Of Date)
        Get
            Return Me._Kot_StartDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Kot_StartDate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Kot_StartDate = value
                Me.SendPropertyChanged("Kot_StartDate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Status here is a separate column from Status on list rows. Updating one does not update the
    ''' other.
    ''' </summary>
    <Column(Storage:="_Status", DbType:="varchar(50)")> _
    Public Property Status() As String
        Get
            Return Me._Status
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Status, value) = False) Then
                Me.SendPropertyChanging()
                Me._Status = value
                Me.SendPropertyChanged("Status")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kot_EndDate is not checked against Kot_StartDate. Either can be set alone or left as
    ''' Nothing.
    ''' </summary>
    <Column(Storage:="_Kot_EndDate", DbType:="datetime")> _
    Public Property Kot_EndDate() As System.Nullable(Of Date)
        Get
            Return Me._Kot_EndDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Kot_EndDate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Kot_EndDate = value
                Me.SendPropertyChanged("Kot_EndDate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable int, not a key. The IDENTITY id remains the only column the DataContext uses to
    ''' tell rows apart.
    ''' </summary>
    <Column(Storage:="_KotNo", DbType:="int")> _
    Public Property KotNo() As System.Nullable(Of Integer)
        Get
            Return Me._KotNo
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KotNo.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._KotNo = value
                Me.SendPropertyChanged("KotNo")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same interface events as on Kot_EntryList, raised only through the two helper methods
    ''' below.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter calls this first, with the shared empty-name arguments. Overriding it
    ''' intercepts all header edits before they are written.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Runs after each field write with the property name, so subscribers see the new value.
    ''' Nothing fires when a setter found the value unchanged.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
