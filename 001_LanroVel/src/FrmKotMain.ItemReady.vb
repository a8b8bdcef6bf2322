' When a row's button in GridView2 is pressed, this code marks that KOT detail line as "Ready" in
' the grid and in its Kot_EntryList record. It then closes the parent Kot_Entry if no line with
' the same invoice and KOT number is still in "Process". Both branches work on the focused row and
' on _CompanyCode. They differ only in how quantities are saved. Fill reloads the grid at the end
' and after a missing record or a failed first save.
Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick

        Try


            Dim quantity As Object

            ' Compares the new quantity with the ordered quantity of the focused row. Equal values
            ' save the line as is; otherwise the else branch first copies the ordered quantity
            ' into the new quantity.
            If GetRowValue(GridView2, colQuantity_New) = GetRowValue(GridView2, colQuantity) Then


                SetRowValue(GridView2, colStatus, "Ready")

                SetRowValue(GridView2, ColEnd_date, Date.Now)

                GridView2.FocusedRowHandle = GridView2.FocusedRowHandle

                GridView2.FocusedColumn = GridView2.VisibleColumns(0)

                GridView2.ShowEditor()

                ' Posts the edited status and end date to the row before its values are read back
                ' for the database update.
                GridView2.UpdateCurrentRow()

                Dim dbDataContext1 As DataClasses1DataContext = New DataClasses1DataContext

                ' Finds the stored line by the grid row's id, compared as text.
                Dim kotLines = (From cust In dbDataContext1.Kot_EntryLists Where cust.id = GetRowValue(GridView2, colid).ToString() Select (cust)).ToList()
                Dim kotLine As Kot_EntryList = Nothing

                If kotLines.Count > 0 Then
                    kotLine = kotLines(0)
                End If
                ' If the line no longer exists in the database, the grid is reloaded from the
                ' database and nothing is saved.
                If kotLine Is Nothing Then
                    Call Fill()
                    Exit Sub
                End If
                With kotLine
                    .Quantity_New = GetRowValue(GridView2, colQuantity_New)
                    .Status = "Ready"
                    .End_date = Date.Now
                End With

                Try
                    ' On failure the message is shown and the grid is reloaded, so the Ready
                    ' status set above in the grid is replaced by the stored values.
                    dbDataContext1.SubmitChanges()
                Catch ex As Exception
                    DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
                    Call Fill()
                    Exit Sub
                End Try

                ' Runs after the save, so the line just marked Ready no longer matches "Process".
                ' The invoice and KOT numbers go through Val here, while the Kot_Entry query below
                ' compares the invoice as text.
                Dim lineInProcess = (From i In dbDataContext1.Kot_EntryLists Where i.Invoice_Code = Val(GetRowValue(GridView2, colInvoiceID)) And i.Company_Code = _CompanyCode And i.Status = "Process" And i.Kot_No = Val(GetRowValue(GridView2, ColDetailKot)) Select i).FirstOrDefault()


                If lineInProcess Is Nothing Then
                    ' Only a header still "Pending" is closed; one already completed is left
                    ' unchanged.
                    Dim kotEntry = (From i In dbDataContext1.Kot_Entries Where i.Invoice_ID = GetRowValue(GridView2, colInvoiceID).ToString() And i.Company_Code = _CompanyCode And i.Status = "Pending" And i.KotNo = Val(GetRowValue(GridView2, ColDetailKot)) Select i).FirstOrDefault()
                    If kotEntry IsNot Nothing Then

                        With kotEntry

                            .Status = "Complate"
                            .Kot_EndDate = Date.Now

                        End With
                        Try
                            ' Unlike the first save, a failure here only shows the message and
                            ' then falls through to the reload at the end.
                            dbDataContext1.SubmitChanges()
                        Catch ex As Exception
                            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
                        End Try
                    End If


                End If

            Else

                ' Partial case: the ordered quantity overwrites the new quantity in the grid
                ' before saving.
                quantity = GetRowValue(GridView2, colQuantity)
                SetRowValue(GridView2, colQuantity_New, quantity)

                SetRowValue(GridView2, colStatus, "Ready")

                SetRowValue(GridView2, ColEnd_date, Date.Now)

                GridView2.FocusedRowHandle = GridView2.FocusedRowHandle

                GridView2.FocusedColumn = GridView2.VisibleColumns(0)

                GridView2.ShowEditor()

                GridView2.UpdateCurrentRow()

                Dim dbDataContext1 As DataClasses1DataContext = New DataClasses1DataContext

                Dim kotLines = (From cust In dbDataContext1.Kot_EntryLists Where cust.id = GetRowValue(GridView2, colid).ToString() Select (cust)).ToList()

                If kotLines.Count = 0 Then
                    Call Fill()
                    Exit Sub
                End If
                Dim kotLine As Kot_EntryList = kotLines(0)

                With kotLine
                    .Quantity_New = GetRowValue(GridView2, colQuantity_New)
                    ' Both values are read after that overwrite. For example, with 5 ordered and 3
                    ' new, the new quantity becomes 5 and the pending quantity 5 - 5 = 0.
                    .Quantity_Pending = GetRowValue(GridView2, colQuantity) - GetRowValue(GridView2, colQuantity_New)
                    .Status = "Ready"
                    .End_date = Date.Now
                End With

                Try
                    dbDataContext1.SubmitChanges()
                Catch ex As Exception
                    DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
                    Call Fill()
                    Exit Sub
                End Try

                Dim lineInProcess = (From i In dbDataContext1.Kot_EntryLists Where i.Invoice_Code = Val(GetRowValue(GridView2, colInvoiceID)) And i.Company_Code = _CompanyCode And i.Status = "Process" And i.Kot_No = Val(GetRowValue(GridView2, ColDetailKot)) Select i).FirstOrDefault()


                If lineInProcess Is Nothing Then
                    Dim kotEntry = (From i In dbDataContext1.Kot_Entries Where i.Invoice_ID = GetRowValue(GridView2, colInvoiceID).ToString() And i.Company_Code = _CompanyCode And i.Status = "Pending" And i.KotNo = Val(GetRowValue(GridView2, ColDetailKot)) Select i).FirstOrDefault()
                    If kotEntry IsNot Nothing Then

                        With kotEntry

                            .Status = "Complate"
                            .Kot_EndDate = Date.Now

                        End With
                        Try
                            dbDataContext1.SubmitChanges()
                        Catch ex As Exception
                            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
                        End Try
                    End If


                End If
            End If

            ' Reloads the grid so it shows the saved line and header states.
            Call Fill()

        Catch ex As Exception
        End Try

    End Sub

End Class
