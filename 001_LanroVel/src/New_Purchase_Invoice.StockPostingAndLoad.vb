' Posts a purchase invoice's item quantities to the inventory ledger and prepares the form when it
' loads. Each post appends a new ledger row per item. Its Available value is taken from that
' item's most recent ledger row (the highest id), plus or minus the quantity change. Items with no
' earlier ledger row get no row. A new invoice posts the full grid quantities, while an edit posts
' returns for the lines in iDeletedDictionary and then only the difference between colQuantity and
' colLastQuantity for each line. The save button checks the input, picks the path from formMode,
' then calls Linq_Management_ForNew and save, all between WaitStart and WaitStop.
Imports DevExpress.XtraEditors

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Edit-time posting, called instead of saveinventory when formMode is EditRow. The first pass
    ''' turns each deleted line into a negative row, e.g. last Available 50 and a deleted quantity
    ''' of 8 give Available 42 and Purchased -8.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim db As New NewsDBMLDataContext
        For Each deleted In iDeletedDictionary
            Dim ListItem = deleted.ItemID
            Dim ItemQty = deleted.ItemQuantity
            ' The newest ledger row for the item holds its running balance, so each new row builds
            ' on it.
            Dim lastInventory = (From i In db.tblinventoryledgers Where i.Item = Val(ListItem)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            If lastInventory IsNot Nothing Then
                Dim available = lastInventory.Available '  here we get the available amount from the inventory

                Dim invLedger As New tblinventoryledger
                With invLedger
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(ListItem)
                    .Available = Convert.ToInt32(available) - ItemQty
                    .Type = "Purchase Item Return"
                    .Note = "<color=red>" & ItemQty.ToString & " Item returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    .Purchased = ItemQty * -1
                End With
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                ' Submitting each row at once lets a later lookup for the same item in this loop
                ' or the next one read the updated balance.
                db.SubmitChanges()
            End If
        Next


        ' The second pass covers the lines still in the grid, both those loaded with the invoice
        ' and those added during the edit.
        For inc As Integer = 0 To GridView1.DataRowCount - 1
            Dim ListItem As Integer = GridView1.GetRowCellValue(inc, colItem)
            Dim ItemQty As Integer = GridView1.GetRowCellValue(inc, colQuantity)
            Dim lastInventory = (From i In db.tblinventoryledgers Where i.Item = Val(ListItem)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

            ' A line is posted only when its quantity differs from colLastQuantity. A null last
            ' quantity counts as -1, so an added line passes unless its quantity is -1.
            If lastInventory IsNot Nothing And GridView1.GetRowCellValue(inc, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(inc, colLastQuantity)), -1, GridView1.GetRowCellValue(inc, colLastQuantity)) Then


                Dim available = lastInventory.Available


                Dim invLedger As New tblinventoryledger


                ' A null last quantity marks a line added during the edit, so its whole quantity
                ' is posted, e.g. Available 10 plus quantity 5 gives 15.
                If IsDBNull(GridView1.GetRowCellValue(inc, colLastQuantity)) Then
                    With invLedger
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(ListItem)
                        .Type = "Purchase Item Again"
                        .Available = Convert.ToInt32(available) + GridView1.GetRowCellValue(inc, colQuantity)
                        .Type = "Purchase Item"
                        .Purchased = GridView1.GetRowCellValue(inc, colQuantity)
                        .Note = "<color=gray>" & GridView1.GetRowCellValue(inc, colQuantity).ToString & " Item purchase From Edit Invoice"
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With
                Else
                    With invLedger
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(ListItem)
                        ' A lowered quantity posts the difference as a return, e.g. last 12 and
                        ' now 9 give subChanges 3, Purchased -3, and Available 50 becoming 47.
                        If GridView1.GetRowCellValue(inc, colQuantity) < GridView1.GetRowCellValue(inc, colLastQuantity) Then
                            .Type = "Purchase Item Returned"
                            Dim subChanges = GridView1.GetRowCellValue(inc, colLastQuantity) - GridView1.GetRowCellValue(inc, colQuantity)
                            .Note = subChanges.ToString & "Purchased Item Returned"
                            .Purchased = -(subChanges)
                            .Available = Convert.ToInt32(available) + -(subChanges)
                        Else
                            .Type = "Purchase Item"
                            ' A raised quantity posts only the increase, e.g. last 4 and now 10
                            ' give Purchased 6 and add 6 to Available.
                            Dim subChanges = Convert.ToDouble(GridView1.GetRowCellValue(inc, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(inc, colLastQuantity))
                            .Purchased = subChanges
                            .Note = "<color=gray>" & subChanges.ToString & " Purchase item"
                            .Available = Convert.ToInt32(available) + subChanges
                        End If
                    End With


                End If


                ' Each changed line gets one ledger row, submitted right away, as in the first
                ' pass.
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                db.SubmitChanges()
            End If
        Next

    End Sub

    ''' <summary>
    ''' New-invoice posting: every grid line adds its full quantity, e.g. Available 20 and quantity
    ''' 5 give 25 with Purchased 5.
    ''' </summary>
    Public Sub saveinventory()
        Dim db As New NewsDBMLDataContext
        For inc As Integer = 0 To GridView1.DataRowCount - 1
            Dim ListItem As Integer = GridView1.GetRowCellValue(inc, colItem)
            Dim ItemQty As Integer = GridView1.GetRowCellValue(inc, colQuantity)
            Dim lastInventory = (From i In db.tblinventoryledgers Where i.Item = Val(ListItem)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            If lastInventory IsNot Nothing Then
                Dim available = lastInventory.Available
                Dim invLedger As New tblinventoryledger
                With invLedger
                    .Purchased = ItemQty
                    .Available = Convert.ToInt32(available) + ItemQty
                    .Date = Now
                    .Note = "<color=gray>" & ItemQty.ToString & " Item Purchased"
                    .Type = "Purchase"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(ListItem)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                db.SubmitChanges()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Finds the data-source row that matches the lookup's current EditValue and returns its Field
    ''' value as a string. Any exception, such as a sender that is not a LookUpEdit, no matching row
    ''' or an unknown field, returns "".
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookup As LookUpEdit = CType(sender, LookUpEdit)
            Dim row As DataRowView = CType(lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue), DataRowView)
            Return row(Field)
        Catch ex1 As Exception
            Return ""
        End Try
    End Function


    Private Sub New_Purchase_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' These columns are greyed, get the header image, and take their caption from
            ' FieldName with "_" turned into ".", e.g. "CGSTAmt_" becomes "CGSTAmt.".
            Dim cols = {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            For Each col In cols
                col.AppearanceCell.ForeColor = Color.DarkGray
                col.Image = My.Resources.BuildingBlocksSaveHeader
                col.Caption = col.FieldName.ToString.Replace("_", ".")
            Next
            ' Below Code Is for Mouse Leave From GridControl Problem Temp Solve
            AddHandler GridControl1.Leave, AddressOf GridControl1_Leave

            'Type Of The LookUpEdit
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            ' Columns are added by field name, so each name must match a column of the lookup's
            ' data source.
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            ' Once added, a column can be reached by its field name to rename its caption.
            RepositoryItemSearchLookUpEdit1.View.Columns("Purchase Include Tax").Caption = "Include Tax"

            '' Group by Type
            RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
            ' Items are grouped by Type with every group open, so the lookup shows all items
            ' without expanding.
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True


        Catch ex As Exception
            ' Any setup error is shown in a message, and the form still opens.
            Msg(ex.ToString)
        End Try
    End Sub



    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Shows whatever is stored in the button's Tag.
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Msg(BarButtonItem4.Tag)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' The invoice ID and at least one grid line are checked before the validation rules run.
        If TextEdit1.Text = "" Or GridView1.DataRowCount = 0 Then
            Msg("Please Enter Invoice ID or Grid Data Not Found")
            Exit Sub
        End If
        If DxValidationProvider1.Validate Then
            WaitStart()
            Try
            ' Ledger rows are submitted before Linq_Management_ForNew and save run, so they are
            ' already stored if either of those throws.
            If formMode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If
            Linq_Management_ForNew()
            save("")
            Finally
                ' Placed in Finally so the wait indicator closes even when posting or saving
                ' throws.
                WaitStop()
            End Try
        End If

    End Sub

    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
