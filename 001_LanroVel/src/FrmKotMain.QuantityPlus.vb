' Handles the plus button on a kitchen-order grid row by marking one more unit of the focused line
' as ready, first in the grid and then in the database line matched by id. After that save
' succeeds, it checks whether any line of the same invoice and KOT number is still "Process". If
' none is, the matching "Pending" header gets status "Complate" and an end time.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        Try

            ' Acts only while the ready count differs from the ordered quantity, so with Quantity
            ' 3 and Quantity_New 3 a click does nothing.
            If GetRowValue(GridView2, colQuantity_New) <> GetRowValue(GridView2, colQuantity) Then

                Dim quantityReady As Object = GetRowValue(GridView2, colQuantity_New) + 1
                SetRowValue(GridView2, colQuantity_New, quantityReady)
                ' The grid row shows Ready and a new end time on every click, while the database
                ' line below gets them only once every unit is ready.
                SetRowValue(GridView2, colStatus, "Ready")
                SetRowValue(GridView2, ColEnd_date, Now)
                ' With Quantity 5 and Quantity_New 2, quantityReady is 3 and pending becomes 2.
                SetRowValue(GridView2, ColQuantity_Pending, GetRowValue(GridView2, colQuantity) - quantityReady)
                GridView2.FocusedRowHandle = GridView2.FocusedRowHandle
                GridView2.FocusedColumn = GridView2.VisibleColumns(0)
                GridView2.ShowEditor()
                ' Commits the edited cells to the grid's data source before the database is read.
                GridView2.UpdateCurrentRow()

                Dim db As New DataClasses1DataContext
                Dim kotLines As List(Of Kot_EntryList) = (From cust In db.Kot_EntryLists _
                                                   Where cust.id = GetRowValue(GridView2, colid).ToString _
                             ).ToList
                ' Indexing assumes a row matched the id; an empty list throws, and the outer Catch
                ' ends the handler with no message.
                With kotLines(0)
                    .Quantity_New = GetRowValue(GridView2, colQuantity_New)
                    .Quantity_Pending = GetRowValue(GridView2, colQuantity) - GetRowValue(GridView2, colQuantity_New)
                    ' Sets status and end date only when the line is now fully ready.
                    If GetRowValue(GridView2, colQuantity_New) = GetRowValue(GridView2, colQuantity) Then
                        .Status = "Ready"
                        .End_date = Now
                    End If
                End With

                Try
                    db.SubmitChanges()

                    Dim lineInProcess As Kot_EntryList = (From i In db.Kot_EntryLists _
                                                      Where i.Invoice_Code = Val(GetRowValue(GridView2, colInvoiceID)) _
                                                      And i.Company_Code = _CompanyCode _
                                                      And i.Status = "Process" _
                                                      And i.Kot_No = Val(GetRowValue(GridView2, ColDetailKot)) _
                                                      Select i).FirstOrDefault
                    ' No line of this invoice and KOT number is still in process, so the header
                    ' may close.
                    If lineInProcess Is Nothing Then
                        Dim kotEntry As Kot_Entry = (From i In db.Kot_Entries _
                                                      Where i.Invoice_ID = GetRowValue(GridView2, colInvoiceID).ToString _
                                                      And i.Company_Code = _CompanyCode _
                                                      And i.Status = "Pending" _
                                                      And i.KotNo = Val(GetRowValue(GridView2, ColDetailKot)) _
                                                      Select i).FirstOrDefault
                        If kotEntry IsNot Nothing Then

                            With kotEntry

                                .Status = "Complate"
                                .Kot_EndDate = Now
                            End With
                            Try
                                db.SubmitChanges()
                            Catch ex As Exception
                                ' A failed header save is only reported; the line changes stay
                                ' saved.
                                XtraMessageBox.Show(ex.Message)
                            End Try

                        End If
                    End If

                Catch ex As Exception
                    XtraMessageBox.Show(ex.Message)
                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
