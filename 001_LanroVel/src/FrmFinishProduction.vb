' Records a finished-production run: the user picks a produced item and a quantity, and the form
' scales that item's recipe rows to fill a grid of raw-material quantities and costs.
' GblProRowTable is the grid's data source and is shared by every handler; each handler that
' rebuilds it calls CountTotal so the cost labels follow the rows. In new-row mode, saving writes
' a master row and one detail row per grid row, adds the quantity to the finished item's stock,
' subtracts each raw item's units, and writes a ledger line for each change, all in one
' transaction. In any other mode the form shows a saved record read-only, with saving hidden and
' Ctrl+S ignored.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base

Public Class FrmFinishProduction

    ''' <summary>
    ''' Backs GridControl1; it is cleared and refilled whenever the item or quantity changes, and it
    ''' is the row source that BtnSave_Click writes out.
    ''' </summary>
    Dim GblProRowTable As New DataTable()
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString
    ''' <summary>
    ''' Chooses between building a new record (Mode.NewRow) and showing the saved record
    ''' EditRecordID.
    ''' </summary>
    Dim formMode As Mode
    ''' <summary>
    ''' Producttion_Master ID of the selected item's recipe, or -1 when no item is chosen or no
    ''' recipe is found.
    ''' </summary>
    Dim ID As Integer = -1

#Region "Production Row Detail Creation"
    Sub New(Mode As Mode)
        ' formMode is assigned before InitializeComponent, so any change events raised while the
        ' controls are being set up already see the right mode.
        formMode = Mode
        InitializeComponent()

        GblProRowTable = ProductionRowTable()
        GridControl1.DataSource = GblProRowTable

        ' New mode fills the combo with every item that has a recipe; the other mode loads only
        ' the item of the saved record and locks the inputs.
        If Mode = Mode.NewRow Then
            GetID()
            ItemFill()
            txtdate.DateTime = Now.Date
        Else
            BtnSave.Visible = False
            txtdate.Enabled = False
            txtUnititem.Enabled = False

            Dim dt As New DataTable
            Using cnn As New SqlConnection(con)
            cnn.Open()
            ' The subquery limits the list to the item of the saved record EditRecordID for the
            ' current company, so the combo has just that one choice.
            Dim comm As New SqlCommand("SELECT [id],[Item Name],[Type],[Cost] FROM [dbo].[Item] WHERE  id in (select  P_ItemID  from [dbo].[Finished_Production_Master] where Company_ID=" & _CompanyCode & " AND ID=" & EditRecordID & ")", cnn)
            Using AP As New SqlDataAdapter(comm)
                AP.Fill(dt)
            End Using
            End Using

            cmdPItem.Properties.DataSource = dt
            cmdPItem.Properties.DisplayMember = "Item Name"
            cmdPItem.Properties.ValueMember = "id"

            If dt(0)("id").ToString() <> "" Then
                ' Setting EditValue raises cmdPItem_EditValueChanged, whose non-new branch loads
                ' the saved quantity, date and raw-material rows.
                cmdPItem.EditValue = dt(0)("id")
            End If

            ' Locking the Unit column keeps GridView1_CellValueChanged from recomputing costs on a
            ' saved record.
            GridView1.Columns("Unit").OptionsColumn.AllowEdit = False
            cmdPItem.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The column order matters: every Rows.Add call in this class passes its values by position in
    ''' exactly this order.
    ''' </summary>
    Public Function ProductionRowTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("P_ItemID", GetType(Integer))
        dt.Columns.Add("Unit", GetType(Integer))
        dt.Columns.Add("Unit_Measurement", GetType(String))
        dt.Columns.Add("Item Name", GetType(String))
        dt.Columns.Add("Cost", GetType(Double))
        Return dt
    End Function
#End Region

    Private Sub ItemFill()
        Try
            Dim DT As New DataTable
            Using cnn As New SqlConnection(con)
            cnn.Open()
            ' Only items with at least one Producttion_Master row for the company are offered,
            ' since only those have recipe rows to scale.
            Dim comm As New SqlCommand("select [Item Name],id from Item where id in(select Distinct P_ItemID  from [dbo].[Producttion_Master] where Company_ID=" & _CompanyCode & ")", cnn)
            Using da As New SqlDataAdapter(comm)
                da.Fill(DT)
            End Using
            End Using
            cmdPItem.Properties.DataSource = DT
            cmdPItem.Properties.DisplayMember = "Item Name"
            cmdPItem.Properties.ValueMember = "id"
        Catch ex As Exception
            ErrorMessage(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Sums the Cost column into LabelControl11 and divides that by the entered quantity for
    ''' LabelControl9, both rounded to 2 places; for example, costs 6 and 4 with quantity 5 give a
    ''' total of 10 and a unit cost of 2.
    ''' </summary>
    Private Sub CountTotal()
        Try

            ' An empty table sets both labels to 0.
            If GblProRowTable.Rows.Count > 0 Then
                Dim unitCost As Double = 0
                Dim c As Double = 0
                For Each row As DataRow In GblProRowTable.Rows
                    ' Rows with an empty Cost are skipped rather than counted as zero.
                    If row("Cost").ToString() <> "" Then
                        c += Convert.ToDouble(row("Cost").ToString())
                    End If

                Next
                ' With an empty quantity, unitCost stays 0 while the total is still shown.
                If txtUnititem.Text <> "" Then
                    unitCost = c / Convert.ToDouble(txtUnititem.Text)
                End If
                LabelControl9.Text = Math.Round(unitCost, 2).ToString()
                LabelControl11.Text = Math.Round(c, 2).ToString()
            Else
                LabelControl9.Text = "0"
                LabelControl11.Text = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GetID()
        Dim DT As New DataTable
        Using cnn As New SqlConnection(con)
        cnn.Open()
        ' The CASE turns an empty table's NULL into 0, so LabelControl4 shows the highest existing
        ' ID, or 0 when there are none.
        Dim comm As New SqlCommand("Select case when (MAX(ID) is null) then 0 else MAX(ID) end from Finished_Production_Master", cnn)
        Using da As New SqlDataAdapter(comm)
            da.Fill(DT)
        End Using
        End Using

        If DT.Rows.Count > 0 Then
            LabelControl4.Text = DT.Rows(0)(0).ToString()
        Else
            MessageBox.Show("Error in ID get")
        End If
    End Sub

#Region "clear"
    Private Sub clear()
        Try
        Catch ex As Exception

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Changing the quantity in new mode rebuilds the grid in the same way as choosing an item, so
    ''' the raw-material amounts are rescaled to the new quantity.
    ''' </summary>
    Private Sub txtUnititem_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnititem.EditValueChanged
        Try
            ' A quantity of exactly "0" leaves the grid as it is. An empty or non-numeric quantity
            ' still goes through and ends with Units_Muliples at 0.
            If txtUnititem.Text <> "0" Then
                If formMode = Mode.NewRow Then
                    ' The rows are cleared and the labels reset first, so a failed lookup leaves
                    ' an empty grid rather than stale rows.
                    GblProRowTable.Rows.Clear()
                    CountTotal()
                    If Convert.ToInt32(cmdPItem.EditValue) <> 0 Then

                        Dim dt As New DataTable
                        Using cnn As New SqlConnection(con)
                        cnn.Open()
                        Dim comm As New SqlCommand("select * from [dbo].[Producttion_Master]  where Company_ID = " & _CompanyCode & " and P_ItemID = " & Convert.ToInt32(cmdPItem.EditValue) & "", cnn)
                        Using da As New SqlDataAdapter(comm)
                            da.Fill(dt)
                        End Using
                        If dt.Rows.Count > 0 Then
                            Dim UnitValue = dt.Rows(0)("Unit").ToString()
                            ' Only the first recipe row is used if the item has several
                            ' Producttion_Master rows.
                            ID = Convert.ToInt32(dt.Rows(0)("ID").ToString())
                            lblpItem.Text = dt.Rows(0)("Unit_Measurement").ToString()


                            Dim Units_Muliples As Double = 0
                            Try
                                If UnitValue.ToString() <> "" Then
                                    ' The scale is given as a percentage of the recipe's own batch
                                    ' size. For example, a recipe Unit of 10 and an entered
                                    ' quantity of 5 give 5*100/10 = 50.
                                    Units_Muliples = Convert.ToDouble(txtUnititem.Text.ToString()) * 100 / Convert.ToDouble(UnitValue.ToString().Trim())
                                Else
                                    Units_Muliples = 0
                                End If
                            Catch ex As Exception
                                Units_Muliples = 0
                            End Try

                            Dim dtData As New DataTable()
                            ' The recipe rows are keyed by the Producttion_Master ID found above,
                            ' not by the item ID; the join supplies Item Name and Unit_Measurement
                            ' for the grid.
                            Dim cc As New SqlCommand("select * from [dbo].[Production_Row_Detail] as PR  left join item  on PR.P_Row_ID = item.id where PR.P_ItemID =" & Convert.ToInt32(ID) & " and PR.Company_ID =" & _CompanyCode & "", cnn)
                            Using das As New SqlDataAdapter(cc)
                                das.Fill(dtData)
                            End Using
                            For Each row As DataRow In dtData.Rows
                                Dim ItemCost As Double = 0
                                Dim P_Row_ItemCount As Double = 0
                                Dim dtCost As New DataTable

                                Try
                                    ' The cost is read again per raw item from Item. If the item
                                    ' is missing, both count and cost stay 0.
                                    Dim com As New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(row("P_Row_ID")) & "", cnn)
                                    Using das As New SqlDataAdapter(com)
                                        das.Fill(dtCost)
                                    End Using

                                    If dtCost.Rows.Count > 0 Then
                                        Dim ItemUnit As Double = Convert.ToDouble(row("Unit").ToString())
                                        ' This scales the recipe amount by the percentage. With a
                                        ' row Unit of 4 and a scale of 50, the count is 4*50/100 =
                                        ' 2, and a Cost of 3 gives an ItemCost of 6.
                                        P_Row_ItemCount = ItemUnit * Units_Muliples / 100
                                        If dtCost.Rows(0)("Cost").ToString() <> "" Then
                                            ItemCost = P_Row_ItemCount * Convert.ToDouble(dtCost.Rows(0)("Cost").ToString())
                                        Else
                                            ItemCost = 0
                                        End If
                                    Else
                                        P_Row_ItemCount = 0
                                        ItemCost = 0
                                    End If
                                Catch ex As Exception
                                    ItemCost = 0
                                End Try

                                ' The Unit column stores the count after Convert.ToInt32, which
                                ' rounds to the nearest integer with ties to even (2.5 becomes 2).
                                ' The Cost column keeps the unrounded product.
                                GblProRowTable.Rows.Add(Convert.ToInt32(row("P_Row_ID")), Convert.ToInt32(P_Row_ItemCount), Convert.ToString(row("Unit_Measurement")), Convert.ToString(row("Item Name")), Convert.ToDouble(ItemCost))
                                ' Recomputing inside the loop keeps the labels current after each
                                ' added row.
                                CountTotal()
                            Next

                        Else
                            ID = -1
                        End If
                        End Using
                    Else
                        ID = -1
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' In new mode this rebuilds the grid from the chosen item's recipe, scaled by the current
    ''' quantity. In the other mode it reloads the saved record EditRecordID as it was stored.
    ''' </summary>
    Private Sub cmdPItem_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPItem.EditValueChanged
        Try
            If formMode = Mode.NewRow Then
                ' The grid and labels are reset before any lookup. An EditValue of 0, as set after
                ' a save, leaves them empty.
                GblProRowTable.Rows.Clear()
                CountTotal()
                If Convert.ToInt32(cmdPItem.EditValue) <> 0 Then

                    Dim dt As New DataTable
                    Using cnn As New SqlConnection(con)
                    cnn.Open()
                    Dim comm As New SqlCommand("select * from [dbo].[Producttion_Master]  where Company_ID = " & _CompanyCode & " and P_ItemID = " & Convert.ToInt32(cmdPItem.EditValue) & "", cnn)
                    Using da As New SqlDataAdapter(comm)
                        da.Fill(dt)
                    End Using
                    If dt.Rows.Count > 0 Then
                        Dim UnitValue = dt.Rows(0)("Unit").ToString()
                        ID = Convert.ToInt32(dt.Rows(0)("ID").ToString())
                        lblpItem.Text = dt.Rows(0)("Unit_Measurement").ToString()


                        Dim Units_Muliples As Double = 0
                        Try
                            If UnitValue.ToString() <> "" Then
                                ' This is the same percentage scale as in
                                ' txtUnititem_EditValueChanged, taken from the quantity already
                                ' typed.
                                Units_Muliples = Convert.ToDouble(txtUnititem.Text.ToString()) * 100 / Convert.ToDouble(UnitValue.ToString().Trim())
                            Else
                                Units_Muliples = 0
                            End If
                        Catch ex As Exception
                            Units_Muliples = 0
                        End Try

                        Dim dtData As New DataTable()
                        Dim cc As New SqlCommand("select * from [dbo].[Production_Row_Detail] as PR  left join item  on PR.P_Row_ID = item.id where PR.P_ItemID =" & Convert.ToInt32(ID) & " and PR.Company_ID =" & _CompanyCode & "", cnn)
                        Using das As New SqlDataAdapter(cc)
                            das.Fill(dtData)
                        End Using
                        For Each row As DataRow In dtData.Rows
                            Dim ItemCost As Double = 0
                            Dim P_Row_ItemCount As Double = 0
                            Dim dtCost As New DataTable

                            Try
                                Dim com As New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(row("P_Row_ID")) & "", cnn)
                                Using das As New SqlDataAdapter(com)
                                    das.Fill(dtCost)
                                End Using

                                If dtCost.Rows.Count > 0 Then
                                    Dim ItemUnit As Double = Convert.ToDouble(row("Unit").ToString())
                                    ' The recipe row's Unit multiplied by the scale over 100 gives
                                    ' the raw amount needed for the entered quantity.
                                    P_Row_ItemCount = ItemUnit * Units_Muliples / 100
                                    If dtCost.Rows(0)("Cost").ToString() <> "" Then
                                        ItemCost = P_Row_ItemCount * Convert.ToDouble(dtCost.Rows(0)("Cost").ToString())
                                    Else
                                        ItemCost = 0
                                    End If
                                Else
                                    P_Row_ItemCount = 0
                                    ItemCost = 0
                                End If
                            Catch ex As Exception
                                ItemCost = 0
                            End Try

                            ' Rows are added in ProductionRowTable's column order, and the totals
                            ' are refreshed after each one.
                            GblProRowTable.Rows.Add(Convert.ToInt32(row("P_Row_ID")), Convert.ToInt32(P_Row_ItemCount), Convert.ToString(row("Unit_Measurement")), Convert.ToString(row("Item Name")), Convert.ToDouble(ItemCost))
                            CountTotal()
                        Next

                    Else
                        ID = -1
                    End If
                    End Using
                Else
                    ID = -1
                End If
            Else
                ' Viewing a saved record reads its stored raw rows instead of rescaling a recipe.
                GblProRowTable.Rows.Clear()
                If Convert.ToInt32(cmdPItem.EditValue) <> 0 Then
                    Dim dt As New DataTable
                    Using cnn As New SqlConnection(con)
                    cnn.Open()
                    Dim comm As New SqlCommand("SELECT * FROM Finished_Production_Master WHERE ID = " & EditRecordID & "", cnn)
                    Using da As New SqlDataAdapter(comm)
                        da.Fill(dt)
                    End Using
                    If dt.Rows.Count > 0 Then
                        ' Setting the quantity text raises txtUnititem_EditValueChanged, which
                        ' does nothing outside new mode, so the loaded rows are not rebuilt.
                        txtUnititem.Text = dt.Rows(0)("Unit").ToString()
                        lblpItem.Text = dt.Rows(0)("Unit_Measurement").ToString()
                        txtdate.DateTime = dt.Rows(0)("FP_Date")

                        Dim dtData As New DataTable()
                        ' The saved detail rows are joined to Item to get Item Name. Their
                        ' P_ItemID is the raw item, and Finish_PID links them to the master
                        ' record.
                        Dim cc As New SqlCommand("select * from [dbo].[Finished_Production_Raw_Detail] left join [dbo].[Item] on [Finished_Production_Raw_Detail].P_ItemID = Item.id where [Finished_Production_Raw_Detail].Finish_PID=" & EditRecordID & " and [Finished_Production_Raw_Detail].[Company_ID]=" & _CompanyCode & "", cnn)
                        Using das As New SqlDataAdapter(cc)
                            das.Fill(dtData)
                        End Using

                        For Each row As DataRow In dtData.Rows
                            Dim ItemCost As Double = 0
                            Dim dtCost As New DataTable

                            Dim com As New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(row("P_ItemID")) & "", cnn)
                            Using das As New SqlDataAdapter(com)
                                das.Fill(dtCost)
                            End Using

                            If dtCost.Rows.Count > 0 Then
                                If dtCost.Rows(0)("Cost").ToString() <> "" Then
                                    ' The cost shown uses the item's current Cost times the stored
                                    ' Unit, so it can differ from the cost at the time of saving.
                                    ItemCost = Convert.ToDouble(row("Unit")) * Convert.ToDouble(dtCost.Rows(0)("Cost").ToString())
                                Else
                                    ItemCost = 0
                                End If
                            Else
                                ItemCost = 0
                            End If

                            GblProRowTable.Rows.Add(Convert.ToInt32(row("P_ItemID")), Convert.ToInt32(row("Unit")), Convert.ToString(row("Unit_Measurement")), Convert.ToString(row("Item Name")), Convert.ToDouble(ItemCost))
                            CountTotal()
                        Next
                    End If
                    End Using
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' After confirmation, with at least one grid row and a chosen item, this writes the whole run
    ''' in one transaction. The variable result becomes "1" only while every stock update that runs
    ''' succeeds, and anything else ends in an exception and no commit.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If MessageBox.Show("Are you sure to save?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If (GblProRowTable.Rows.Count > 0) Then
                    If Convert.ToInt32(cmdPItem.EditValue) <> 0 Then
                        Using cnn As New SqlConnection(con)
                        cnn.Open()
                        Dim tran As SqlTransaction = cnn.BeginTransaction()
                        ' Convert.ToInt32 on the quantity text throws for a non-integer entry
                        ' before anything is executed; the outer Catch then shows the error. The
                        ' SELECT SCOPE_IDENTITY returns the new master ID.
                        Dim comm As New SqlCommand("INSERT INTO [dbo].[Finished_Production_Master] (P_ItemID,Company_ID,Unit,Unit_Measurement,FP_Date,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(cmdPItem.EditValue) & "," & Convert.ToInt32(_CompanyCode) & "," & Convert.ToInt32(txtUnititem.Text) & ",@Unit_Measurement,@FP_Date,@Counter_Name,@User_ID); SELECT CAST(SCOPE_IDENTITY() AS INT)", cnn, tran)
                        comm.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString())
                        ' The date is sent as a MM/dd/yyyy string and is not passed as a DateTime.
                        comm.Parameters.AddWithValue("@FP_Date", txtdate.DateTime.Date.ToString("MM/dd/yyyy"))
                        comm.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                        comm.Parameters.AddWithValue("@User_ID", _UserName)
                        Dim masterId As Integer = Convert.ToInt32(comm.ExecuteScalar())

                        ' If no positive ID comes back, nothing more runs and the transaction is
                        ' never committed.
                        If masterId > 0 Then
                            Dim result As String = "0"
                            Dim stockRows As Integer = 0
                            Dim ledgerRows As Integer = 0
                            Try
                                Dim dtBlocks As New DataTable()
                                ' This finds the finished item's inventory row. If the item has
                                ' none, no stock or ledger change is made for it and result still
                                ' becomes "1".
                                Dim cmnd As New SqlCommand("Select CreditDebit,id from tblInventory WHERE [Company Code] =" & _CompanyCode & " AND Item=" & Convert.ToInt32(cmdPItem.EditValue) & " ", cnn, tran)
                                Using ds As New SqlDataAdapter(cmnd)
                                    ds.Fill(dtBlocks)
                                End Using
                                If dtBlocks.Rows.Count > 0 Then
                                    ' Production adds to stock: a CreditDebit of 20 plus a
                                    ' quantity of 5 stores 25.
                                    Dim newStock As Double = Convert.ToDouble(dtBlocks.Rows(0)("CreditDebit").ToString()) + Convert.ToDouble(txtUnititem.Text.ToString().Trim())
                                    Dim comm2 As New SqlCommand("UPDATE tblInventory set CreditDebit =" & newStock & "  WHERE [Company Code] =" & _CompanyCode & " AND [id]=" & Convert.ToInt32(dtBlocks.Rows(0)("id").ToString()) & " ", cnn, tran)
                                    stockRows = comm2.ExecuteNonQuery()

                                    ' The ledger row records the quantity as Sold and the new
                                    ' stock as Available, with the master ID as Doc No.
                                    Dim Co = New SqlCommand("INSERT INTO [dbo].[tblinventoryledger] (Item,Sold,Available,Date,Type,[Doc No],Note,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(cmdPItem.EditValue) & ",@Sold," & newStock & ",'" & Now.Date.ToString("MM/dd/yyyy") & "','Consuption'," & masterId & ",@Note ,@Counter_Name,@User_ID)", cnn, tran)
                                    Co.Parameters.AddWithValue("@Sold", txtUnititem.Text)
                                    Co.Parameters.AddWithValue("@Note", "<color=gray> " & txtUnititem.Text & " Item Sold")
                                    Co.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                                    Co.Parameters.AddWithValue("@User_ID", _UserName)
                                    ledgerRows = Co.ExecuteNonQuery()
                                    If stockRows > 0 AndAlso ledgerRows > 0 Then
                                        result = "1"
                                    Else
                                        result = "2"
                                    End If
                                Else
                                    result = "1"
                                End If
                            Catch ex As Exception
                                ' Any failure here marks the run as failed. The raw-material loop
                                ' below cannot turn "2" back into "1", because its check requires
                                ' result <> "2".
                                result = "2"
                            End Try
                            Dim finishPid As Integer = 0
                            Dim dtFP As New DataTable
                            ' The detail rows are tied to the master through the ID returned by the
                            ' insert.
                            Dim cmnd1 As New SqlCommand("Select ID from Finished_Production_Master WHERE ID = @ID", cnn, tran)
                            cmnd1.Parameters.AddWithValue("@ID", masterId)
                            Using ds As New SqlDataAdapter(cmnd1)
                                ds.Fill(dtFP)
                            End Using

                            If dtFP.Rows.Count > 0 Then
                                finishPid = Convert.ToInt32(dtFP.Rows(0)("ID").ToString())
                            End If

                            ' Each grid row becomes one detail row, and its raw item's stock is
                            ' reduced by the row's Unit.
                            For Each Row As DataRow In GblProRowTable.Rows
                                Dim comm1 As New SqlCommand("INSERT INTO [dbo].[Finished_Production_Raw_Detail] ([Finish_PID],[P_ItemID],[Company_ID],[Unit],[Unit_Measurement]) VALUES (" & finishPid & "," & Row("P_ItemID").ToString() & "," & _CompanyCode & "," & Row("Unit").ToString() & ",@Unit_Measurement)", cnn, tran)
                                comm1.Parameters.AddWithValue("@Unit_Measurement", Row("Unit_Measurement").ToString())
                                comm1.ExecuteNonQuery()
                                Dim newStock As Double
                                Dim dt As New DataTable
                                Dim cmnd As New SqlCommand("SELECT CreditDebit,id FROM tblInventory WHERE [Company Code] =" & _CompanyCode & " AND Item=" & Convert.ToInt32(Row("P_ItemID")) & "", cnn, tran)
                                Using ds As New SqlDataAdapter(cmnd)
                                    ds.Fill(dt)
                                End Using
                                ' Raw items with no inventory row get a detail row but no stock or
                                ' ledger change, and they leave result unchanged.
                                If dt.Rows.Count > 0 Then
                                    ' Consumption subtracts: a CreditDebit of 30 and a row Unit of
                                    ' 2 store 28, and the ledger line records -2 as Sold.
                                    newStock = Convert.ToDouble(dt.Rows(0)("CreditDebit").ToString()) - Convert.ToDouble(Row("Unit"))
                                    Dim comm2 As New SqlCommand("UPDATE tblInventory set CreditDebit =" & newStock & "  WHERE [Company Code] =" & _CompanyCode & " AND [id]=" & Convert.ToInt32(dt.Rows(0)("id").ToString()) & " ", cnn, tran)
                                    stockRows = comm2.ExecuteNonQuery()
                                    Dim ci = New SqlCommand("INSERT INTO [dbo].[tblinventoryledger] (Item,Sold,Available,Date,Type,[Doc No],Note,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(Row("P_ItemID")) & "," & Convert.ToInt32(Row("Unit")) * -1 & "," & newStock & ",'" & Now.Date.ToString("MM/dd/yyyy") & "','Consuption'," & masterId & ",@Note ,@Counter_Name,@User_ID)", cnn, tran)
                                    ci.Parameters.AddWithValue("@Note", "<color=gray> " & Row("Unit").ToString() & " Item Sold")
                                    ci.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                                    ci.Parameters.AddWithValue("@User_ID", _UserName)
                                    ledgerRows = ci.ExecuteNonQuery()
                                    If result <> "2" AndAlso stockRows > 0 AndAlso ledgerRows > 0 Then
                                        result = "1"
                                    Else
                                        result = "2"
                                    End If
                                End If
                            Next

                            ' Throwing skips the commit. The outer Catch reports the error, and
                            ' the uncommitted transaction is discarded when the connection is
                            ' disposed.
                            If result <> "1" Then
                                Throw New InvalidOperationException("Stock could not be updated.")
                            End If
                            tran.Commit()
                            MessageBox.Show("Save SuccessFully......")
                            ' After a commit the form resets for the next entry. Setting EditValue
                            ' to 0 and the quantity to 1 raises both change handlers, which clear
                            ' the grid; the final Clear empties it in any case.
                            GetID()
                            txtdate.Text = Now.Date
                            cmdPItem.EditValue = 0
                            txtUnititem.Text = 1
                            LabelControl9.Text = 0
                            LabelControl11.Text = 0
                            GblProRowTable.Rows.Clear()
                        End If
                        End Using
                    End If
                End If
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When a Unit cell is edited, this recomputes that row's Cost as the new Unit times the item's
    ''' current Cost in Item, then refreshes the totals.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            If e.RowHandle >= 0 Then
                If e.Column.FieldName = "Unit" Then
                    Dim ItemCost As Double = 0
                    Dim dtCost As New DataTable
                    Using cnn As New SqlConnection(con)
                    cnn.Open()
                    ' GetRowValue reads the item id from column ColP_ID and the unit from ColUnit
                    ' of the grid.
                    Dim com As New SqlCommand("Select Cost from [Item] where [id] = " & GetRowValue(GridView1, ColP_ID) & "", cnn)
                    Using das As New SqlDataAdapter(com)
                        das.Fill(dtCost)
                    End Using
                    End Using
                    If dtCost.Rows.Count > 0 Then
                        If dtCost.Rows(0)("Cost").ToString() <> "" Then
                            ItemCost = Convert.ToDouble(GetRowValue(GridView1, ColUnit)) * Convert.ToDouble(dtCost.Rows(0)("Cost").ToString())
                        Else
                            ItemCost = 0
                        End If
                    Else
                        ItemCost = 0
                    End If
                    ' Writing to the Cost column does not loop back here, because only edits to
                    ' the Unit column are handled.
                    GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "Cost", ItemCost)
                    CountTotal()
                End If
            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder and then shown
            ' through ErrorMessage.
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & " Production Grid View Cell Value Change" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub FrmFinishProduction_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+S saves only in new mode, which matches the hidden save button in the other
            ' mode; Ctrl+X closes in either mode.
            If e.Control = True AndAlso e.KeyCode = Keys.S AndAlso formMode = Mode.NewRow Then
                BtnSave_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Finish Production MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
