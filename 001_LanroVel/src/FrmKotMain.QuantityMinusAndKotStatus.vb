Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The "Minus" button takes back one ready unit of the focused kitchen item, the opposite of
    ''' RepositoryItemButtonEdit5: the item is in Process again, and so is its ticket.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick
        Try
            ' At 0 ready units nothing is changed, so one click lowers the ready count by exactly
            ' one.
            If GetRowValue(GridView2, colQuantity_New) > 0 Then
                Dim quantityReady As Object = GetRowValue(GridView2, colQuantity_New) - 1
                SetRowValue(GridView2, colQuantity_New, quantityReady)
                SetRowValue(GridView2, colStatus, "Process")
                ' Pending is recomputed from the ordered quantity: with 4 ordered and 3 ready, one
                ' click leaves 2 ready and 4 - 2 = 2 pending.
                SetRowValue(GridView2, ColQuantity_Pending, GetRowValue(GridView2, colQuantity) - quantityReady)
                GridView2.FocusedRowHandle = GridView2.FocusedRowHandle
                GridView2.FocusedColumn = GridView2.VisibleColumns(0)
                GridView2.ShowEditor()
                ' Refocusing the row, moving to the first visible column and opening the editor
                ' come before UpdateCurrentRow, which commits the grid edits to the row.
                GridView2.UpdateCurrentRow()

                Dim db As New DataClasses1DataContext
                ' The item is matched by id alone. If no row matches, the item is skipped, but its
                ' ticket below is still reopened.
                Dim kotLine As Kot_EntryList = (From cust In db.Kot_EntryLists
                                          Where cust.id = GetRowValue(GridView2, colid).ToString).FirstOrDefault
                If kotLine IsNot Nothing Then
                    kotLine.Quantity_New = quantityReady
                    kotLine.Quantity_Pending = GetRowValue(GridView2, colQuantity) - quantityReady
                    kotLine.Status = "Process"
                    ' This is the same fixed end date that every reset in this file writes when an
                    ' item goes back to Process.
                    kotLine.End_date = CDate("1991-01-01")
                End If
                ' Only a ticket already Complate is reopened, so a ticket still Pending keeps its
                ' values.
                Dim kotEntry As Kot_Entry = (From i In db.Kot_Entries
                                       Where i.Invoice_ID = GetRowValue(GridView2, colInvoiceID).ToString _
                                       And i.Company_Code = _CompanyCode _
                                       And i.Status = "Complate" _
                                       And i.KotNo = Val(GetRowValue(GridView2, ColDetailKot))
                                       Select i).FirstOrDefault
                If kotEntry IsNot Nothing Then
                    kotEntry.Status = "Pending"
                    kotEntry.Kot_EndDate = CDate("1991-01-01")
                End If
                ' The item and the ticket are stored in one SubmitChanges. If it throws, the grid
                ' keeps the edited values, the database keeps the old ones, and the failure is
                ' only logged.
                db.SubmitChanges()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "KOT Minus" & Environment.NewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' "Kot N Complate" completes the focused row's whole ticket (every item ready with its full
    ''' quantity); "Kot N Pending" puts it back to pending with nothing ready. The list is reloaded.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Try
            ' An empty grid has no focused row to read the ticket from.
            If GridView2.DataRowCount = 0 Then Exit Sub
            Dim InvoiceID As String = GetRowValue(GridView2, colInvoiceID).ToString
            Dim KotNo As Integer = Val(GetRowValue(GridView2, ColDetailKot))
            ' The list being shown sets the direction. With Pending the ticket is completed, and
            ' with any other status text it is reset to pending.
            Dim Complete As Boolean = (CmbStauts.Text = "Pending")
            Dim db As New DataClasses1DataContext
            ' There is no status filter, so every item of the ticket is rewritten whatever its
            ' current state.
            Dim items = From i In db.Kot_EntryLists
                        Where i.Invoice_Code = Val(InvoiceID) And i.Company_Code = _CompanyCode And i.Kot_No = KotNo
                        Select i
            For Each i As Kot_EntryList In items
                If Complete Then
                    i.Quantity_New = i.Quantity
                    i.Quantity_Pending = 0
                    i.Status = "Ready"
                    i.End_date = Now
                Else
                    i.Quantity_New = 0
                    i.Quantity_Pending = i.Quantity
                    i.Status = "Process"
                    i.End_date = CDate("1991-01-01")
                End If
            Next
            ' The ticket is found whatever its status. When none matches, its items are still
            ' changed.
            Dim kotEntry As Kot_Entry = (From i In db.Kot_Entries
                                   Where i.Invoice_ID = InvoiceID And i.Company_Code = _CompanyCode And i.KotNo = KotNo
                                   Select i).FirstOrDefault
            If kotEntry IsNot Nothing Then
                kotEntry.Status = If(Complete, "Complate", "Pending")
                kotEntry.Kot_EndDate = If(Complete, Now, CDate("1991-01-01"))
            End If
            db.SubmitChanges()
            ' The reload runs only after a successful save, because a failure jumps to the logging
            ' handler.
            Call Fill()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "KOT Status" & Environment.NewLine & ex.ToString)
        End Try
    End Sub

End Class
