' Maintains a production recipe: a produced item defined by a list of raw items, each with a
' quantity, stored as one Producttion_Master row plus Production_Row_Detail rows. The constructor
' builds the in-memory table GblProRowTable and fills both item lookups; in edit mode it also
' loads the stored master and detail rows. BtnAdd and Unit edits in the grid add or reprice rows
' in that table, and each change calls CountTotal to refresh the totals. BtnSave either inserts a
' new master with its details, or updates the master and replaces all of its detail rows, then
' resets the form through Clear. formMode, fixed when the form is created, decides which of the
' two save paths runs.
Imports System.Data.SqlClient
Imports System.IO

Public Class Frm_Production

    ''' <summary>
    ''' Raw-item rows bound to GridControl1. Its "P_ItemID" column holds the raw item's Item id
    ''' (P_Row_ID in the database), not the master ID; BtnSave writes it back into P_Row_ID.
    ''' </summary>
    Dim GblProRowTable As DataTable = New DataTable
    ''' <summary>
    ''' Startup path with a release build folder removed, e.g. ...\App\bin\x86\Release becomes
    ''' ...\App.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString
    ''' <summary>
    ''' Chooses which branch BtnSave_Click runs: NewRow inserts, EditRow updates the record
    ''' EditRecordID.
    ''' </summary>
    Dim formMode As Mode

    Sub New(Mode As Mode)
        formMode = Mode
        ' The table is built before binding so that GridControl1 gets its five columns even when
        ' no rows are loaded.
        GblProRowTable = ProductionRowTable()
        InitializeComponent()

        ' ItemFill sets control properties, so it must run after InitializeComponent has created
        ' the controls.
        Call ItemFill()
        GridControl1.DataSource = GblProRowTable

        ' A new record starts with an empty grid and returns before any database read.
        If Mode = LanroVel.Mode.NewRow Then
            BtnSave.Text = "Save"
            Return
        Else
            ' The product lookup is locked in edit mode, so the save path always counts and
            ' updates against the product that was loaded.
            cmdPItem.Enabled = False
            BtnSave.Text = "Update"
            Dim dt As New DataTable
            Using conn As New SqlConnection(con)
            conn.Open()
            ' Reads the master row for EditRecordID within the current company. If no row matches,
            ' the controls keep their designer defaults.
            Dim cmd As New SqlCommand("SELECT ID,P_ItemID,Company_ID,Unit,Unit_Measurement FROM dbo.Producttion_Master WHERE ID=@ID AND Company_ID =@Company_ID", conn)
            cmd.Parameters.AddWithValue("@ID", EditRecordID)
            cmd.Parameters.AddWithValue("@Company_ID", _CompanyCode)
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            For Each dtrow As DataRow In dt.Rows
                ' Setting EditValue raises cmdPItem_EditValueChanged, which writes the item's
                ' current Measure into lblpItem. The assignment two lines down then replaces it
                ' with the stored measurement.
                cmdPItem.EditValue = Convert.ToInt32(dtrow("P_ItemID"))
                txtUnititem.Text = Convert.ToInt32(dtrow("Unit"))
                lblpItem.Text = Convert.ToString(dtrow("Unit_Measurement"))
            Next

            Dim DTproitemROW As New DataTable
            ' Detail rows are found by the master ID: their P_ItemID equals EditRecordID. The left
            ' join adds the raw item's name; if the item is missing, the name becomes an empty
            ' string when converted below.
            Dim cmdrow As New SqlCommand("SELECT [Production_Row_Detail].[ID],Item.[Item Name],[P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement] FROM [dbo].[Production_Row_Detail] left join Item on [Production_Row_Detail].P_Row_ID=Item.id where P_ItemID=@P_ItemID AND Company_ID =@Company_ID", conn)
            cmdrow.Parameters.AddWithValue("@P_ItemID", EditRecordID)
            cmdrow.Parameters.AddWithValue("@Company_ID", _CompanyCode)
            Using da As New SqlDataAdapter(cmdrow)
                da.Fill(DTproitemROW)
            End Using

            For Each dtrow As DataRow In DTproitemROW.Rows
                ' Row cost is Unit times Item.Cost, e.g. Unit 3 and Cost 12.5 give 37.5. A missing
                ' item, an empty Cost or any error during the lookup gives 0 instead of stopping
                ' the load.
                Dim rowCost As Double = 0
                Try
                    Dim dtt As New DataTable
                    Using con1 = New SqlConnection(con)
                    con1.Open()
                    Dim cmdItemm As New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(dtrow("P_Row_ID")) & "", con1)
                    Using das As New SqlDataAdapter(cmdItemm)
                        das.Fill(dtt)
                    End Using
                    End Using
                    If dtt.Rows.Count > 0 Then
                        If dtt.Rows(0).Item("Cost").ToString() <> "" Then
                            rowCost = Convert.ToDouble(dtrow("Unit").ToString()) * Convert.ToDouble(dtt.Rows(0).Item("Cost").ToString())
                        Else
                            rowCost = 0
                        End If
                    Else
                        rowCost = 0
                    End If

                Catch ex As Exception
                    rowCost = 0
                End Try

                ' Values are passed by position and must follow ProductionRowTable's column order:
                ' raw item id, Unit, measurement, name, cost.
                GblProRowTable.Rows.Add(Convert.ToInt32(dtrow("P_Row_ID")), Convert.ToInt32(dtrow("Unit")), Convert.ToString(dtrow("Unit_Measurement")), Convert.ToString(dtrow("Item Name")), Convert.ToDouble(rowCost))
                ' Totals are recomputed after every row, so they are complete once the last row is
                ' added.
                Call CountTotal()
            Next
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Defines the typed columns that every positional Rows.Add in this class depends on. Cost is a
    ''' Double so CountTotal can sum it.
    ''' </summary>
    Function ProductionRowTable() As DataTable
        Dim dt As New DataTable
        With dt
            .Columns.Add("P_ItemID", GetType(Integer))
            .Columns.Add("Unit", GetType(Integer))
            .Columns.Add("Unit_Measurement", GetType(String))
            .Columns.Add("Item Name", GetType(String))
            .Columns.Add("Cost", GetType(Double))
        End With
        Return dt
    End Function

    ''' <summary>
    ''' Loads the item list once and binds the same table to both lookups, showing "Item Name" and
    ''' returning "id" as the EditValue.
    ''' </summary>
    Private Sub ItemFill()
        Dim dt As New DataTable
        Using conn As New SqlConnection(con)
        conn.Open()
        Dim cmd As New SqlCommand("SELECT [id],[Item Name],[Type],[Cost] FROM [dbo].[Item]", conn)
        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        End Using

        cmdPItem.Properties.DataSource = dt
        cmdPItem.Properties.DisplayMember = "Item Name"
        cmdPItem.Properties.ValueMember = "id"

        cmdPRow.Properties.DataSource = dt
        cmdPRow.Properties.DisplayMember = "Item Name"
        cmdPRow.Properties.ValueMember = "id"

    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Try
            ' A raw item must be chosen; 0 is the value Clear puts back into the lookup.
            If cmdPRow.EditValue <> 0 Then
                Dim ExistFlag As Boolean = False
                ' Scans every row so that a raw item can appear only once in the recipe.
                For Each dtrow As DataRow In GblProRowTable.Rows
                    If dtrow.Item("P_ItemID") = cmdPRow.EditValue Then
                        ExistFlag = True
                    End If
                Next
                If ExistFlag = False Then
                    Dim rowCost As Double = 0
                    Try
                        Dim dt As New DataTable
                        Using con1 = New SqlConnection(con)
                        con1.Open()
                        Dim cmdItemm As New SqlCommand("Select Cost from [Item] where [id] = @id", con1)
                        cmdItemm.Parameters.AddWithValue("@id", cmdPRow.EditValue)
                        Using da As New SqlDataAdapter(cmdItemm)
                            da.Fill(dt)
                        End Using
                        End Using
                        If dt.Rows.Count > 0 Then
                            If dt.Rows(0).Item("Cost").ToString() <> "" Then
                                ' Cost uses the quantity typed in txtUnitRow. If that text isn't
                                ' numeric, the cost falls back to 0 here, but the Convert.ToInt32
                                ' in the add below then throws, and the outer Catch ends the click
                                ' with no row added.
                                rowCost = Convert.ToDouble(txtUnitRow.Text.ToString()) * Convert.ToDouble(dt.Rows(0).Item("Cost").ToString())
                            Else
                                rowCost = 0
                            End If
                        Else
                            rowCost = 0
                        End If
                    Catch ex As Exception
                        rowCost = 0
                    End Try
                    ' The measurement comes from lblPRowItem, which cmdPRow_EditValueChanged
                    ' fills, and the name comes from the lookup's display text.
                    GblProRowTable.Rows.Add(Convert.ToInt32(cmdPRow.EditValue), Convert.ToInt32(txtUnitRow.Text), Convert.ToString(lblPRowItem.Text), Convert.ToString(cmdPRow.Text), Convert.ToDouble(rowCost))
                    ' Rebinding is needed because Clear sets the grid's DataSource to Nothing
                    ' while keeping the same table.
                    GridControl1.DataSource = GblProRowTable
                    Call CountTotal()
                Else
                    MessageBox.Show("Already Add In Raw Table")
                End If
            Else
                MessageBox.Show("Select Proper Raw Item")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sums every row's Cost into LabelControl11 and divides that sum by the product quantity in
    ''' txtUnititem for LabelControl9. For example, costs 37.5 and 12.5 with quantity 4 show 50 and
    ''' 12.5. With no rows, both labels are left unchanged. Non-numeric quantity text throws before
    ''' the labels are written, and the error is swallowed.
    ''' </summary>
    Private Sub CountTotal()
        Try

            If GblProRowTable.Rows.Count > 0 Then
                Dim quantity As Double = 0
                Dim totalcost As Double = 0
                For Each dtrow As DataRow In GblProRowTable.Rows
                    If dtrow.Item("Cost").ToString() <> "" Then
                        totalcost = totalcost + Convert.ToDouble(dtrow.Item("Cost").ToString())
                    End If
                Next

                ' An empty quantity leaves the per-unit value at 0 rather than dividing.
                If txtUnititem.Text <> "" Then
                    quantity = totalcost / Convert.ToDouble(txtUnititem.Text)
                End If

                LabelControl9.Text = Math.Round(quantity, 2)
                LabelControl11.Text = Math.Round(totalcost, 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Frm_Production_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the chosen product's Measure in lblpItem, and BtnSave stores that text as the master's
    ''' measurement. If no item matches, the label keeps its text. A value of 0, such as the one
    ''' Clear sets, skips the lookup.
    ''' </summary>
    Private Sub cmdPItem_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPItem.EditValueChanged

        Try
            If cmdPItem.EditValue <> 0 Then
                Dim dt As New DataTable
                Using conn As New SqlConnection(con)
                conn.Open()
                Dim cmd As New SqlCommand("SELECT id,Measure,Type,[Item Name] FROM [dbo].[Item] WHERE id = " & Convert.ToInt32(cmdPItem.EditValue) & "", conn)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                End Using

                If dt.Rows.Count > 0 Then
                    lblpItem.Text = dt.Rows(0).Item("Measure").ToString()
                End If
            End If


        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder, tagged with the
            ' handler's name, and then passed to ErrorMessage.
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "P Item " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the chosen raw item's Measure in lblPRowItem, which BtnAdd copies into the new row's
    ''' Unit_Measurement.
    ''' </summary>
    Private Sub cmdPRow_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPRow.EditValueChanged
        Try
            If cmdPRow.EditValue <> 0 Then
                Dim dt As New DataTable
                Using conn As New SqlConnection(con)
                conn.Open()
                Dim cmd As New SqlCommand("SELECT id,Measure,Type,[Item Name] FROM [dbo].[Item] WHERE id = " & Convert.ToInt32(cmdPRow.EditValue) & "", conn)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                End Using

                If dt.Rows.Count > 0 Then
                    lblPRowItem.Text = dt.Rows(0).Item("Measure").ToString()
                End If
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "P Item Row " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Try
            Call Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets both lookups to 0, both quantities to "1", and the labels and totals to empty or "0".
    ''' formMode and EditRecordID are left as they are.
    ''' </summary>
    Private Sub Clear()
        ' The 0 value makes the EditValueChanged handlers skip their item lookup.
        cmdPItem.EditValue = 0
        cmdPRow.EditValue = 0
        txtUnititem.Text = "1"
        txtUnitRow.Text = "1"
        lblpItem.Text = ""
        lblPRowItem.Text = ""
        LabelControl9.Text = "0"
        LabelControl11.Text = "0"
        ' Rows are removed from the existing table instead of creating a new one, so the next
        ' BtnAdd can rebind the same object.
        GblProRowTable.Rows.Clear()
        GridControl1.DataSource = Nothing
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        Try
            Call Clear()
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Clear" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' formMode is fixed in the constructor, so after Clear an edit form still saves as an
            ' update of EditRecordID.
            If formMode = Mode.EditRow Then
                ' Both modes require at least one raw-item row and a chosen product before
                ' anything is written.
                If GblProRowTable.Rows.Count > 0 Then
                    If cmdPItem.EditValue <> 0 Then
                        Using conn As New SqlConnection(con)
                        conn.Open()
                        ' Counts the masters for the shown product in this company. Because the
                        ' lookup is locked in edit mode, a count of 0 means the loaded record no
                        ' longer exists, which leads to "No Data Found."
                        Dim cmd As New SqlCommand("SELECT  count(*) FROM [dbo].[Producttion_Master] " & _
                                                           " where P_ItemID = @P_ItemID and Company_ID = @Company_ID", conn)
                        cmd.Parameters.AddWithValue("@P_ItemID", cmdPItem.EditValue)
                        cmd.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                        Dim dt As New DataTable
                        Using da As New SqlDataAdapter(cmd)
                            da.Fill(dt)
                        End Using
                        Dim existCount As Integer
                        If dt.Rows.Count > 0 Then
                            ' The count is read as a string and assigned to an Integer through
                            ' VB's implicit conversion; if no row comes back, it stays 0.
                            existCount = dt.Rows(0).Item(0).ToString()
                        End If
                        If existCount > 0 Then
                            'update code
                            Dim cmdinsert1 As New SqlCommand(" UPDATE [dbo].[Producttion_Master] SET [Unit] = " & Convert.ToInt32(txtUnititem.Text) & "" & _
                            ",[Unit_Measurement] = @Unit_Measurement WHERE ID =@ID", conn)
                            cmdinsert1.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString)
                            cmdinsert1.Parameters.AddWithValue("@ID", EditRecordID)
                            Dim rowsAffected As Integer = cmdinsert1.ExecuteNonQuery()
                            If rowsAffected > 0 Then
                                ' Detail rows are replaced in full: every stored row for
                                ' EditRecordID is deleted, then each grid row is inserted again.
                                Dim cmdDel As New SqlCommand("Delete From Production_Row_Detail where P_ItemID = @P_ItemID and Company_ID = @Company_ID", conn)
                                cmdDel.Parameters.AddWithValue("@P_ItemID", EditRecordID)
                                cmdDel.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                rowsAffected = cmdDel.ExecuteNonQuery()
                                ' Reinsertion runs only when the delete removed at least one row.
                                ' A master that had no stored detail rows ends at "Delete Fail",
                                ' after its Unit and measurement have already been updated.
                                If rowsAffected > 0 Then
                                    For Each dtrow As DataRow In GblProRowTable.Rows
                                        Dim cmdinsert As New SqlCommand("INSERT INTO [dbo].[Production_Row_Detail] ([P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement]) " & _
                                                          "VALUES (@P_ItemID," & dtrow.Item("P_ItemID").ToString() & ",@Company_ID," & dtrow.Item("Unit").ToString() & ",@Unit_Measurement)", conn)
                                        ' In the detail table, P_ItemID links to the master ID, so
                                        ' EditRecordID is used here, while the row's own P_ItemID
                                        ' column becomes P_Row_ID.
                                        cmdinsert.Parameters.AddWithValue("@P_ItemID", EditRecordID)
                                        cmdinsert.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                        cmdinsert.Parameters.AddWithValue("@Unit_Measurement", dtrow.Item("Unit_Measurement").ToString())
                                        rowsAffected = cmdinsert.ExecuteNonQuery()
                                    Next
                                    MessageBox.Show("Update SuccessFully.")
                                    Call Clear()
                                Else
                                    MessageBox.Show("Delete Fail")
                                End If
                            Else
                                MessageBox.Show("Production Update Fail")
                            End If
                        Else
                            MessageBox.Show("No Data Found.")
                        End If
                        End Using
                    Else
                        MessageBox.Show("Please select proper Production Item.")
                    End If
                Else
                    MessageBox.Show("Raw Items does not empty.")
                End If
            ElseIf formMode = Mode.NewRow Then
                ' Unlike the edit branch, an empty table or an unchosen product ends here without
                ' any message.
                If GblProRowTable.Rows.Count > 0 Then

                    If cmdPItem.EditValue <> 0 Then
                        Using conn As New SqlConnection(con)
                        conn.Open()
                        Dim cmdCheck As New SqlCommand("SELECT  count(*) FROM [dbo].[Producttion_Master] " & _
                                                       " where P_ItemID = @P_ItemID and Company_ID = @Company_ID", conn)
                        cmdCheck.Parameters.AddWithValue("@P_ItemID", cmdPItem.EditValue)
                        cmdCheck.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                        Dim dtCheck As New DataTable
                        Using da As New SqlDataAdapter(cmdCheck)
                            da.Fill(dtCheck)
                        End Using
                        Dim existCount As Integer
                        If dtCheck.Rows.Count > 0 Then
                            existCount = dtCheck.Rows(0).Item(0).ToString()
                        End If

                        ' Only one master is allowed per product and company; any existing one
                        ' leads to "Already Added."
                        If existCount = 0 Then

                            Dim cmdinsert1 As New SqlCommand("INSERT INTO [dbo].[Producttion_Master] (P_ItemID,Company_ID,Unit,Unit_Measurement,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(cmdPItem.EditValue) & ",@Company_ID," & Convert.ToInt32(txtUnititem.Text) & ",@Unit_Measurement,@Counter_Name,@User_ID)", conn)
                            cmdinsert1.Parameters.AddWithValue("@Company_ID", Convert.ToInt32(_CompanyCode))
                            cmdinsert1.Parameters.AddWithValue("@User_ID", _UserName)
                            cmdinsert1.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString)
                            ' An unset counter name is stored as an empty string.
                            cmdinsert1.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                            Dim rowsAffected As Integer = cmdinsert1.ExecuteNonQuery()
                            If rowsAffected > 0 Then
                                Dim DtProID As New DataTable
                                ' The new master ID is taken as the highest ID for this product and
                                ' company and becomes P_ItemID of every detail row below.
                                Dim cmd As New SqlCommand("SELECT MAX(ID) FROM [dbo].[Producttion_Master] WHERE P_ItemID = @P_ItemID AND Company_ID = @Company_ID", conn)
                                cmd.Parameters.AddWithValue("@P_ItemID", Convert.ToInt32(cmdPItem.EditValue))
                                cmd.Parameters.AddWithValue("@Company_ID", Convert.ToInt32(_CompanyCode))
                                Using da As New SqlDataAdapter(cmd)
                                    da.Fill(DtProID)
                                End Using


                                Dim AddedProID As Integer
                                If DtProID.Rows.Count > 0 Then
                                    ' The MAX result is converted to Integer through its string
                                    ' form.
                                    AddedProID = DtProID.Rows(0).Item(0).ToString()
                                End If

                                ' Each grid row becomes one detail row that references the new
                                ' master through AddedProID.
                                For Each dtrow As DataRow In GblProRowTable.Rows
                                    Dim cmdinsert As New SqlCommand("INSERT INTO [dbo].[Production_Row_Detail] ([P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement]) " & _
                                                                          "VALUES (" & AddedProID & "," & dtrow.Item("P_ItemID").ToString() & ",@Company_ID," & dtrow.Item("Unit").ToString() & ",@Unit_Measurement)", conn)
                                    cmdinsert.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                    cmdinsert.Parameters.AddWithValue("@Unit_Measurement", dtrow.Item("Unit_Measurement").ToString())
                                    rowsAffected = cmdinsert.ExecuteNonQuery()
                                Next
                                MessageBox.Show("Save SuccessFully......")
                                ' Clear resets the form so that another recipe can be entered.
                                Call Clear()

                            End If
                        Else
                            MessageBox.Show("Already Added.")
                        End If
                        End Using
                    End If
                End If
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Production Save " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Reprices a row when its Unit cell is edited: it reads the raw item's Cost again, stores Unit
    ''' times Cost in the row, and retotals. Negative row handles are skipped.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            If e.RowHandle >= 0 Then

                ' Writing the Cost cell below raises this event again, but for the "Cost" column,
                ' so this check stops it from repricing a second time.
                If e.Column.FieldName = "Unit" Then
                    Dim rowCost As Double = 0


                    Using con1 = New SqlConnection(con)
                    con1.Open()
                    Dim cmdItemm As New SqlCommand("Select Cost from [Item] where [id] = @id", con1)
                    cmdItemm.Parameters.AddWithValue("@id", GetRowValue(Me.GridView1, Me.ColP_ID))
                    Dim dt As New DataTable
                    Using da As New SqlDataAdapter(cmdItemm)
                        da.Fill(dt)
                    End Using
                    If dt.Rows.Count > 0 Then
                        If dt.Rows(0).Item("Cost").ToString() <> "" Then
                            ' For example, editing Unit to 4 for an item costing 2.5 stores 10. An
                            ' empty Cost or a missing item stores 0.
                            rowCost = Convert.ToDouble(GetRowValue(Me.GridView1, Me.ColUnit)) * Convert.ToDouble(dt.Rows(0).Item("Cost").ToString())
                        Else
                            rowCost = 0
                        End If
                    Else
                        rowCost = 0
                    End If
                    End Using

                    GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "Cost", rowCost)
                    Call CountTotal()
                End If
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " Production Grid View Cell Value Change" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the per-unit cost when the product quantity changes. The exact text "0" is skipped
    ''' so CountTotal doesn't divide by zero.
    ''' </summary>
    Private Sub txtUnititem_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnititem.EditValueChanged
        Try
            If txtUnititem.Text <> "0" Then
                Call CountTotal()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S saves, Ctrl+X closes, Ctrl+A adds a row and Ctrl+R clears. Each shortcut calls the
    ''' button handler directly with Nothing arguments, which those handlers don't read.
    ''' </summary>
    Private Sub Frm_Production_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then   'save
                BtnSave_Click(Nothing, Nothing)
                Return
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then  'cancel
                Me.Close()
                Return
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then   'add
                BtnAdd_Click(Nothing, Nothing)
                Return
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then  'Clear
                BtnClear_Click(Nothing, Nothing)
                Return
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            ' Failures here are only written to the log file; unlike the other handlers,
            ' ErrorMessage is not called.
            File.AppendAllText(logFile, Environment.NewLine & "Production MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
