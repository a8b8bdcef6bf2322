' Lets the user edit the current company's Variant_Type rows in a grid and save them. Load fills
' the dataset filtered by _CompanyCode. The add, edit and delete buttons change only the in-memory
' grid rows, and the save button writes all pending changes back through the table adapter. Ctrl
' shortcuts call the same button handlers.
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters
Public Class frmVariant

    Private Sub frmVariant_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Variant_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)
        Call GridMajorProperty(GridView1, True, GridDesign.Simple, False)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' Validate and EndEdit push any half-finished cell edit into the dataset first, so
            ' Update also sees it. On failure the form stays open with its changes kept.
            Me.Validate()
            Me.VariantTypeBindingSource.EndEdit()
            Me.Variant_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Variant_Type)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' The deletion reaches the database only when the rows are saved.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub frmVariant_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' The handlers ignore their arguments, so passing Nothing is harmless.
            If e.Control And e.KeyCode = Keys.S Then
                SimpleButton4_Click(Nothing, Nothing)
                Exit Sub
            End If
            If e.Control And e.KeyCode = Keys.X Then
                Me.Close()
                Exit Sub
            End If


            If e.Control And e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
                Exit Sub
            End If
            If e.Control And e.KeyCode = Keys.E Then
                SimpleButton2_Click(Nothing, Nothing)
                Exit Sub
            End If
            If e.Control And e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
                Exit Sub
            End If

        Catch ex As Exception
            ' The log entry holds the exception text plus the part of the stack trace from its
            ' last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Variant MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
