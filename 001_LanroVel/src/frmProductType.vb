' Manages the current company's product types in a grid. On load, the grid is configured and the
' Product_Type table is filled for _CompanyCode. Buttons and Ctrl shortcuts add, edit or delete
' rows, or open brands for the selected row. Every deleted or updated row is written back through
' the table adapter, and the form then closes.
Imports System.IO
Public Class frmProductType

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Call EditRow(GridView1, 300)

    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call AddNewRow(GridView1, 300)

    End Sub

    Private Sub frmProductType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call GridMajorProperty(GridView1, True, GridDesign.Simple, True)

        Me.Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If CheckRow(GridView1) Then

            ' The brands form only opens when CheckRow passes, and it receives the id column of
            ' the selected row.
            Call Child(New frmAddBrands(GetRowValue(GridView1, colid)), False)

        End If
    End Sub

    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try

            ' Validate and EndEdit commit pending edits to the dataset before Update sends the
            ' deletion. Close runs only when Update succeeds; on an exception the form stays open
            ' with the message.
            Me.Validate()
            Me.ProductTypeBindingSource.EndEdit()
            Me.Product_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Product_Type)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("The delete could not be saved: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            ' Same save path as a deletion, so each successful edit or added row also closes the
            ' form.
            Me.Validate()
            Me.ProductTypeBindingSource.EndEdit()
            Me.Product_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Product_Type)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("The product type could not be saved: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.Close()
    End Sub

    Private Sub frmProductType_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+B, A, E and D reuse the button handlers. Passing Nothing works because those
            ' handlers never read sender or e.
            If e.Control = True AndAlso e.KeyCode = Keys.B Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton4_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Errors go to a log file in the Setting folder under the startup path, followed by
            ' the stack trace from its last "c" onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Production type MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
