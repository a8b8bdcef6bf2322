' Reads, inserts, updates and deletes rows of the SQL Server table tblinventoryledger for the
' typed tblinventoryledgerDataTable, through a SqlDataAdapter and a SqlConnection that are each
' created on first use. The Connection and Transaction setters push the new value into every
' command, so all reads and writes share one connection and one transaction. Fill and GetData run
' a single SELECT filtered by Item. The table and row Update overloads let the adapter choose
' INSERT, UPDATE or DELETE by row state, while Insert, Delete and the value-based Update fill
' command parameters by index and execute them directly.
Option Strict Off
Option Explicit On

Namespace DrateNex_OfficeDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblinventoryledgerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' SqlDataAdapter that owns the column mapping and the INSERT, UPDATE and DELETE commands.
        ''' It is built the first time Adapter is read. Fill and GetData set its SelectCommand to
        ''' CommandCollection(0) before each read, so the same command object serves as both the
        ''' query command and the adapter's select.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by every command. It stays Nothing until Connection is either read,
        ''' which builds it from the application settings, or assigned by a caller.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Transaction last assigned through the Transaction property. The component only hands it
        ''' to its commands; it never begins, commits or rolls it back itself.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Array of query commands with one element. Index 0 is the SELECT filtered by Item. It is
        ''' built the first time CommandCollection is read.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading. When False, fetched rows are
        ''' added to the rows already there, and rows whose primary key is already present are
        ''' refreshed if the table defines a primary key.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so repeated Fill calls with different Item values replace the
            ' table's rows instead of accumulating them.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creates the adapter on demand. Reading it runs InitAdapter, and InitAdapter reads
        ''' Connection, so the first access to Adapter can also create the connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read runs InitAdapter. Later reads return the same instance, so the
                ' commands and parameters configured once are reused by every call.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter builds the connection from settings on first use. The setter stores the new
        ''' connection and then retargets the adapter's insert, delete and update commands and every
        ''' query command to it. It does not open, close or dispose the previous connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' If a caller assigns Connection before anything else is used, the settings-based
                ' connection is never created, because InitAdapter and InitCommandCollection read
                ' the already-assigned value.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field must be assigned before Adapter is touched. If the adapter does not
                ' exist yet, reading Adapter runs InitAdapter, which reads Connection and so picks
                ' up this new value instead of building one from settings.
                Me._connection = value
                ' Each adapter command is retargeted only if it exists. After InitAdapter has run,
                ' all three exist.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The query commands are retargeted as well. Because Fill and GetData reuse
                ' CommandCollection(0) as the SelectCommand, this loop also moves reads to the new
                ' connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a transaction enlists every command of this component in it, so a caller can
        ''' run Fill, Insert, Update and Delete as one unit of work. The connection is not changed
        ''' here. The caller must also set Connection to the transaction's own connection, because
        ''' SqlCommand will not execute with a transaction that belongs to a different connection.
        ''' Assigning Nothing detaches all commands again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                ' Query commands are updated first. Reading CommandCollection here builds the
                ' collection if it does not exist yet, so even a transaction set before the first
                ' Fill reaches the SELECT.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter creates the adapter if needed, so all three of its commands
                ' exist before their Transaction is set.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Creates the array of query commands on demand. Fill and GetData always use index 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once. The parameter objects inside are reused, so a value set by one Fill
                ' or GetData call stays in place until the next call overwrites it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public switch that only Fill reads. GetData always loads into a fresh table and is
        ''' unaffected by it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter's table mapping and its DELETE, INSERT and UPDATE commands. Each
        ''' parameter is bound to a DataTable column by source column name and row version, so
        ''' DataAdapter.Update can fill it from each changed row. The Insert, Delete and value-based
        ''' Update methods address these parameters by index, so adding or reordering a parameter
        ''' here requires the same change in those methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Maps the adapter's default result name "Table" to the typed table
            ' "tblinventoryledger", so Fill and the data set Update find the right DataTable.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblinventoryledger"
            ' Source and DataTable column names are identical, including "Doc No" with its
            ' embedded space. The SQL text has to bracket that name, and the parameter names spell
            ' it with an underscore.
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("Item", "Item")
            tableMapping.ColumnMappings.Add("Sold", "Sold")
            tableMapping.ColumnMappings.Add("Purchased", "Purchased")
            tableMapping.ColumnMappings.Add("Available", "Available")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Doc No", "Doc No")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Counter_Name", "Counter_Name")
            tableMapping.ColumnMappings.Add("User_ID", "User_ID")
            ' Registering the mapping makes the adapter read from and write to the table named
            ' tblinventoryledger within a data set.
            Me._adapter.TableMappings.Add(tableMapping)
            ' DeleteCommand removes a row only when its id and all ten other columns still equal
            ' their original values. A row that someone else changed since it was read is left
            ' alone, and the command reports zero rows affected.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection here ties the command to the current connection, creating that
            ' connection if needed. A later Connection assignment retargets the command.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each column test has the form (@IsNull_X = 1 AND [X] IS NULL) OR ([X] =
            ' @Original_X), because an equality test never matches a NULL column. Example: an
            ' original Sold of NULL gives @IsNull_Sold = 1 and @Original_Sold = DBNull, so only a
            ' row whose Sold IS NULL matches. An original Sold of 7 gives @IsNull_Sold = 0 and
            ' @Original_Sold = 7, so only Sold = 7 matches.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblinventoryledger] WHERE (([id] = @Original_id) AND ((@IsNull_Ite"& _ 
                "m = 1 AND [Item] IS NULL) OR ([Item] = @Original_Item)) AND ((@IsNull_Sold = 1 A"& _ 
                "ND [Sold] IS NULL) OR ([Sold] = @Original_Sold)) AND ((@IsNull_Purchased = 1 AND"& _ 
                " [Purchased] IS NULL) OR ([Purchased] = @Original_Purchased)) AND ((@IsNull_Avai"& _ 
                "lable = 1 AND [Available] IS NULL) OR ([Available] = @Original_Available)) AND ("& _ 
                "(@IsNull_Date = 1 AND [Date] IS NULL) OR ([Date] = @Original_Date)) AND ((@IsNul"& _ 
                "l_Type = 1 AND [Type] IS NULL) OR ([Type] = @Original_Type)) AND ((@IsNull_Doc_N"& _ 
                "o = 1 AND [Doc No] IS NULL) OR ([Doc No] = @Original_Doc_No)) AND ((@IsNull_Note"& _ 
                " = 1 AND [Note] IS NULL) OR ([Note] = @Original_Note)) AND ((@IsNull_Counter_Nam"& _ 
                "e = 1 AND [Counter_Name] IS NULL) OR ([Counter_Name] = @Original_Counter_Name)) "& _ 
                "AND ((@IsNull_User_ID = 1 AND [User_ID] IS NULL) OR ([User_ID] = @Original_User_"& _ 
                "ID)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' @Original_id reads the row's Original version. It is the only column tested without
            ' a NULL alternative, since the key is expected to have a value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The IsNull parameters have sourceColumnNullMapping set to True. When
            ' DataAdapter.Update fills them from a row, it sends 1 if the original column value is
            ' DBNull and 0 otherwise, which selects the NULL branch of the WHERE test.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Date parameters use SqlDbType.Date, so only the date part of the value is sent and
            ' compared.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' String columns are sent as VarChar with size 0, so the parameter size is inferred
            ' from each value at execution.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Doc_No", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Doc_No", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Note", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Counter_Name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Counter_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' InsertCommand inserts the ten non-key columns. id is left out because the server
            ' assigns it, which is what the SCOPE_IDENTITY lookup relies on.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The SELECT after the INSERT re-reads the new row by SCOPE_IDENTITY(), which is the
            ' identity value this INSERT created in the same scope. During DataAdapter.Update the
            ' returned row is copied back into the DataRow, because commands default to
            ' UpdatedRowSource Both. As a result the DataRow receives its server-assigned id.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblinventoryledger] ([Item], [Sold], [Purchased], [Available], [Date"& _ 
                "], [Type], [Doc No], [Note], [Counter_Name], [User_ID]) VALUES (@Item, @Sold, @P"& _ 
                "urchased, @Available, @Date, @Type, @Doc_No, @Note, @Counter_Name, @User_ID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT id, Item, Sold, Purchased, Available, Date, Type, [Doc No], Note, Counter"& _ 
                "_Name, User_ID FROM tblinventoryledger WHERE (id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current row version, meaning the values as edited in the
            ' DataTable.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Doc_No", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Counter_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' UpdateCommand writes the ten Current values under the same original-value WHERE test
            ' as DeleteCommand. It then re-selects the row by @id, so any server-side changes flow
            ' back into the DataRow during DataAdapter.Update.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list never writes id. The trailing SELECT uses @id, the Current id, rather
            ' than @Original_id, so the two must match for the refresh to find the row just
            ' updated.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblinventoryledger] SET [Item] = @Item, [Sold] = @Sold, [Purchased] = @Pu"& _ 
                "rchased, [Available] = @Available, [Date] = @Date, [Type] = @Type, [Doc No] = @D"& _ 
                "oc_No, [Note] = @Note, [Counter_Name] = @Counter_Name, [User_ID] = @User_ID WHER"& _ 
                "E (([id] = @Original_id) AND ((@IsNull_Item = 1 AND [Item] IS NULL) OR ([Item] ="& _ 
                " @Original_Item)) AND ((@IsNull_Sold = 1 AND [Sold] IS NULL) OR ([Sold] = @Origi"& _ 
                "nal_Sold)) AND ((@IsNull_Purchased = 1 AND [Purchased] IS NULL) OR ([Purchased] "& _ 
                "= @Original_Purchased)) AND ((@IsNull_Available = 1 AND [Available] IS NULL) OR "& _ 
                "([Available] = @Original_Available)) AND ((@IsNull_Date = 1 AND [Date] IS NULL)"& _ 
                " OR ([Date] = @Original_Date)) AND ((@IsNull_Type = 1 AND [Type] IS NULL) OR ([T"& _ 
                "ype] = @Original_Type)) AND ((@IsNull_Doc_No = 1 AND [Doc No] IS NULL) OR ([Doc "& _ 
                "No] = @Original_Doc_No)) AND ((@IsNull_Note = 1 AND [Note] IS NULL) OR ([Note] ="& _ 
                " @Original_Note)) AND ((@IsNull_Counter_Name = 1 AND [Counter_Name] IS NULL) OR "& _ 
                "([Counter_Name] = @Original_Counter_Name)) AND ((@IsNull_User_ID = 1 AND [User_I"& _ 
                "D] IS NULL) OR ([User_ID] = @Original_User_ID)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, Ite"& _ 
                "m, Sold, Purchased, Available, Date, Type, [Doc No], Note, Counter_Name, User_ID"& _ 
                " FROM tblinventoryledger WHERE (id = @id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 9 are the new values in SET order. Index 10 is @Original_id, indexes
            ' 11 to 30 are the IsNull/Original pairs for the ten other columns, and index 31 is
            ' @id. The value-based Update method writes them by exactly these indexes.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Doc_No", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Counter_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Original_id reads the Original row version, so the WHERE clause finds the row by
            ' the key it had when it was loaded.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Item", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sold", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sold", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Purchased", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchased", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Available", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Available", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Doc_No", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Doc_No", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc No", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Note", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Counter_Name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Counter_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_User_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "User_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @id has an explicit size of 4, the byte size of an int. It reads the Current version
            ' and feeds only the refresh SELECT.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the connection without opening it, using the DrateNex_OfficeConnectionString
        ''' application setting. Opening is left to each command method or to the adapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.LanroVel.My.MySettings.Default.DrateNex_OfficeConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCommand(0) {} declares an upper bound of 0, which gives exactly one slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection here makes the query use whatever connection the component
            ' currently has, building one from settings if none exists yet.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects all eleven columns of the rows whose Item equals @item. The embedded CR LF
            ' pairs only format the SQL text.
            Me._commandCollection(0).CommandText = "SELECT        id, Item, Sold, Purchased, Available, Date, Type, [Doc No], Note, C"& _ 
                "ounter_Name, User_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblinventoryledger"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE        (Item = @item)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' @item is an int of size 4 bound to the Item column. Fill and GetData set its value
            ' explicitly before every read.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads the rows with the given Item into dataTable and returns the row count that
        ''' DataAdapter.Fill reports. The adapter opens the connection if it is closed and closes it
        ''' afterwards. A connection the caller already opened is left open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DrateNex_OfficeDataSet.tblinventoryledgerDataTable, ByVal item As Global.System.Nullable(Of Integer)) As Integer
            ' Installing CommandCollection(0) as the SelectCommand on each call keeps reads
            ' independent of any other SelectCommand that may have been assigned to the adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing becomes DBNull. Under default null comparison, Item = NULL is not true for
            ' any row, so such a call returns no rows rather than the rows whose Item is NULL.
            If (item.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(item.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The table is cleared after the parameter is set and before the read. If the read
            ' then throws, the table is left empty.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal item As Global.System.Nullable(Of Integer)) As DrateNex_OfficeDataSet.tblinventoryledgerDataTable
            ' Same command reuse as Fill: the shared query becomes the SelectCommand, and its
            ' single parameter is overwritten.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing is sent as DBNull, with the same no-match result as in Fill.
            If (item.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(item.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Builds a new, empty typed table on every call. No clearing is needed, and the caller
            ' owns the returned table.
            Dim dataTable As DrateNex_OfficeDataSet.tblinventoryledgerDataTable = New DrateNex_OfficeDataSet.tblinventoryledgerDataTable()
            ' The row count that Fill returns is discarded here. Callers can read the table's
            ' Rows.Count instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every added, modified and deleted row of dataTable to the database through
        ''' InsertCommand, UpdateCommand or DeleteCommand, chosen by RowState. If an UPDATE or
        ''' DELETE affects zero rows because the original-value check failed, DataAdapter.Update
        ''' raises DBConcurrencyException. Rows that succeed are accepted, so a second call does not
        ''' send them again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DrateNex_OfficeDataSet.tblinventoryledgerDataTable) As Integer
            ' Returns the total number of rows affected across all inserted, updated and deleted
            ' rows.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Applies the same per-row logic to the table named tblinventoryledger inside dataSet. The
        ''' data set's other tables are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DrateNex_OfficeDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblinventoryledger")
        End Function
        
        ''' <summary>
        ''' Wraps a single row in an array so it goes through the same RowState logic. An Unchanged
        ''' row sends nothing and returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Processes only the given rows. Each row is sent according to its own RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes using explicit original values instead of a DataRow and returns the count from
        ''' ExecuteNonQuery. The result is 1 when the row still matches and 0 when it has been
        ''' changed or removed in the meantime; no concurrency exception is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Integer, ByVal Original_Item As Global.System.Nullable(Of Integer), ByVal Original_Sold As Global.System.Nullable(Of Integer), ByVal Original_Purchased As Global.System.Nullable(Of Integer), ByVal Original_Available As Global.System.Nullable(Of Integer), ByVal Original_Date As Global.System.Nullable(Of Date), ByVal Original_Type As String, ByVal Original_Doc_No As String, ByVal Original_Note As String, ByVal Original_Counter_Name As String, ByVal Original_User_ID As Global.System.Nullable(Of Integer)) As Integer
            ' Index 0 is @Original_id. Each following pair is the IsNull flag and then the
            ' original value, in the parameter order built by InitAdapter.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
            ' A value gives flag 0 plus the value; Nothing gives flag 1 plus DBNull, which
            ' switches the WHERE clause to the IS NULL test. Example: Original_Item = 12 sets
            ' parameter 1 to 0 and parameter 2 to 12.
            If (Original_Item.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Item.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_Sold.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Sold.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Purchased.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Purchased.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_Available.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Available.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Date.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Date.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' Strings are references, so Is Nothing replaces HasValue here. The branch order is
            ' reversed: Nothing comes first and gives flag 1.
            If (Original_Type Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Type,String)
            End If
            If (Original_Doc_No Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Doc_No,String)
            End If
            If (Original_Note Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Note,String)
            End If
            If (Original_Counter_Name Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Counter_Name,String)
            End If
            ' The last pair, indexes 19 and 20, covers User_ID. This completes all 21 parameters
            ' of DeleteCommand.
            If (Original_User_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_User_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' Records the connection state so the method closes only a connection it opened
            ' itself. A connection the caller opened, for example to hold a transaction, stays
            ' open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags value, so the Open bit is tested with And rather than by
            ' equality.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows affected by the DELETE.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs even when the command throws, so a connection opened here is closed after a
                ' failure as well.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from explicit values and returns the number of rows affected by the
        ''' INSERT, which is 1 on success. The command's trailing SELECT produces a result set, but
        ''' ExecuteNonQuery discards it, so the new id is not returned to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Item As Global.System.Nullable(Of Integer), ByVal Sold As Global.System.Nullable(Of Integer), ByVal Purchased As Global.System.Nullable(Of Integer), ByVal Available As Global.System.Nullable(Of Integer), ByVal _Date As Global.System.Nullable(Of Date), ByVal Type As String, ByVal Doc_No As String, ByVal Note As String, ByVal Counter_Name As String, ByVal User_ID As Global.System.Nullable(Of Integer)) As Integer
            ' Each Nothing argument is stored as DBNull, so that column receives NULL. Parameters
            ' 0 to 9 follow the column order of the INSERT list.
            If (Item.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Item.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Sold.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Sold.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Purchased.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Purchased.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Available.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (_Date.HasValue = true) Then
                ' Sent as SqlDbType.Date, as configured in InitAdapter.
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' For the string columns, a reference check against Nothing, not HasValue, decides
            ' whether NULL is sent.
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Type,String)
            End If
            If (Doc_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Doc_No,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Note,String)
            End If
            If (Counter_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Counter_Name,String)
            End If
            If (User_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(User_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' Uses the same pattern as Delete: open the connection if needed, and close it only if
            ' it was opened here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected by the INSERT statement. The rows produced by the
                ' SELECT do not count.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Finds one row by Original_id and the original values and sets it to the new values.
        ''' Returns 1 if the row still matched and 0 otherwise. The id argument feeds only the
        ''' refresh SELECT, whose result ExecuteNonQuery discards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Item As Global.System.Nullable(Of Integer), ByVal Sold As Global.System.Nullable(Of Integer), ByVal Purchased As Global.System.Nullable(Of Integer), ByVal Available As Global.System.Nullable(Of Integer), ByVal _Date As Global.System.Nullable(Of Date), ByVal Type As String, ByVal Doc_No As String, ByVal Note As String, ByVal Counter_Name As String, ByVal User_ID As Global.System.Nullable(Of Integer), ByVal Original_id As Integer, ByVal Original_Item As Global.System.Nullable(Of Integer), ByVal Original_Sold As Global.System.Nullable(Of Integer), ByVal Original_Purchased As Global.System.Nullable(Of Integer), ByVal Original_Available As Global.System.Nullable(Of Integer), ByVal Original_Date As Global.System.Nullable(Of Date), ByVal Original_Type As String, ByVal Original_Doc_No As String, ByVal Original_Note As String, ByVal Original_Counter_Name As String, ByVal Original_User_ID As Global.System.Nullable(Of Integer), ByVal id As Integer) As Integer
            ' Parameters 0 to 9 take the new values in SET order, with Nothing becoming DBNull.
            If (Item.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Item.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Sold.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Sold.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Purchased.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Purchased.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Available.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Available.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Type,String)
            End If
            If (Doc_No Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Doc_No,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Note,String)
            End If
            If (Counter_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Counter_Name,String)
            End If
            If (User_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(User_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' Index 10 is the key that the WHERE clause matches. Indexes 11 to 30 are the
            ' IsNull/Original pairs, filled exactly as in Delete.
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_id,Integer)
            ' Example: an Original_Item of Nothing sets parameter 11 to 1 and parameter 12 to
            ' DBNull, so the update applies only if Item is still NULL.
            If (Original_Item.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Item.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Sold.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Sold.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Purchased.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Purchased.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Available.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Available.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' Strings again use a reference check, with Nothing giving flag 1.
            If (Original_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Type,String)
            End If
            If (Original_Doc_No Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Doc_No,String)
            End If
            If (Original_Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Note,String)
            End If
            If (Original_Counter_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Counter_Name,String)
            End If
            If (Original_User_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_User_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' Index 31, @id, is used only by the SELECT that follows the UPDATE.
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(id,Integer)
            ' Same connection handling as Insert and Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            ' Unlike Insert and Delete, the result is declared outside the Try and returned after
            ' Finally. The connection handling is identical.
            Dim returnValue As Integer
            Try 
                ' Returns 1 when the row matched its id and every original value, and 0 when it no
                ' longer does.
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Overload without an id argument. It passes Original_id as the id, so the refresh SELECT
        ''' looks up the row by its original key, which the SET list leaves unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Item As Global.System.Nullable(Of Integer), ByVal Sold As Global.System.Nullable(Of Integer), ByVal Purchased As Global.System.Nullable(Of Integer), ByVal Available As Global.System.Nullable(Of Integer), ByVal _Date As Global.System.Nullable(Of Date), ByVal Type As String, ByVal Doc_No As String, ByVal Note As String, ByVal Counter_Name As String, ByVal User_ID As Global.System.Nullable(Of Integer), ByVal Original_id As Integer, ByVal Original_Item As Global.System.Nullable(Of Integer), ByVal Original_Sold As Global.System.Nullable(Of Integer), ByVal Original_Purchased As Global.System.Nullable(Of Integer), ByVal Original_Available As Global.System.Nullable(Of Integer), ByVal Original_Date As Global.System.Nullable(Of Date), ByVal Original_Type As String, ByVal Original_Doc_No As String, ByVal Original_Note As String, ByVal Original_Counter_Name As String, ByVal Original_User_ID As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Item, Sold, Purchased, Available, _Date, Type, Doc_No, Note, Counter_Name, User_ID, Original_id, Original_Item, Original_Sold, Original_Purchased, Original_Available, Original_Date, Original_Type, Original_Doc_No, Original_Note, Original_Counter_Name, Original_User_ID, Original_id)
        End Function
    End Class
    
End Namespace
