' Keeps a company-scoped list of captain names in a grid with one text box. Saving with an empty
' T_ID adds a row, double-clicking a grid row loads it for editing, and the delete button removes
' the selected grid rows. The T_ID field is the shared mode flag: zero means add mode, and a
' captain ID means edit mode. Duplicate names are checked against the database through a LINQ data
' context, but every write goes through the binding source and the table adapter's Update. Errors
' are appended to a log file in the Setting folder under the startup path.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Public Class FrmCaptainMaster
    ''' <summary>
    ''' ID of the captain being edited, or 0 in add mode. The double-click handler sets it, ClearAll
    ''' resets it, and save and the delete button read it.
    ''' </summary>
    Dim T_ID As Integer = 0
    Public Sub save()
        Try
            If T_ID = 0 Then

                Dim db As New NewsDBMLDataContext
                ' The duplicate check queries the database rather than the in-memory dataset, and
                ' it matches on name within the current company only.
                Dim found = (From i In db.tblCaptain_Masters Where i.Captain_Name = txttablename.Text And i.Company_ID = _CompanyCode Order By i.Captain_Name Descending Select i).FirstOrDefault()

                ' When the name is a duplicate, the method returns without saving and without a
                ' message. The caller still runs ClearAll, so the typed name is lost.
                If found IsNot Nothing Then
                    Exit Sub
                End If
                ' AddNew makes the new row current, so the SetCurrentRowValueViaBinding calls that
                ' follow write into it.
                Captain_MasterBindingSource.AddNew()
                SetCurrentRowValueViaBinding(Captain_MasterBindingSource, "Captain_Name", txttablename.Text)
                SetCurrentRowValueViaBinding(Captain_MasterBindingSource, "Company_ID", _CompanyCode)
                ' Validate and EndEdit commit pending edits into the dataset row before Update
                ' sends it to the database.
                Me.Validate()
                Captain_MasterBindingSource.EndEdit()
                Me.Captain_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Captain_Master)

            Else
                Dim db As New NewsDBMLDataContext
                ' The record's own ID is excluded so that saving it with an unchanged name is not
                ' a duplicate. For example, editing ID 5 named "Ali" only matches other rows named
                ' "Ali".
                Dim found = (From i In db.tblCaptain_Masters Where i.Captain_Name = txttablename.Text And i.Captain_ID <> T_ID And i.Company_ID = _CompanyCode Order By i.Captain_Name Descending Select i).FirstOrDefault()
                If found IsNot Nothing Then
                    Exit Sub
                End If
                ' This writes into whatever row is current in the binding source. The grid is
                ' disabled while editing, so that is relied on to still be the row loaded by the
                ' double-click.
                SetCurrentRowValueViaBinding(Captain_MasterBindingSource, "Captain_ID", T_ID)
                SetCurrentRowValueViaBinding(Captain_MasterBindingSource, "Captain_Name", txttablename.Text)
                SetCurrentRowValueViaBinding(Captain_MasterBindingSource, "Company_ID", _CompanyCode)
                Me.Validate()
                Captain_MasterBindingSource.EndEdit()
                Me.Captain_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Captain_Master)
            End If
        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            ' The log entry holds a caption, the message, and the stack trace from its last "c"
            ' character onward.
            File.AppendAllText(logFile, Environment.NewLine + "Captain Master Save " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' In save only, the form is closed before the error is shown.
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            ' Returns to add mode and re-enables the grid that editing disabled.
            T_ID = 0
            txttablename.Text = ""
            GridControl1.Enabled = True
            btnSave.Text = "Add"
            txttablename.Focus()
            txttablename.SelectAll()
        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain Clear " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The grid has already marked the row deleted in the dataset, and Update sends that deletion
    ''' to the database at once.
    ''' </summary>
    Private Sub GridView1_RowDeleted(ByVal sender As Object, ByVal e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Captain_MasterBindingSource.EndEdit()
            Me.Captain_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Captain_Master)
        Catch ex As Exception
            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain  Row Delete " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Try

            ' Loads the focused row's ID and name and enters edit mode. The grid stays disabled
            ' until ClearAll, so the selection cannot change mid-edit.
            T_ID = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Captain_ID"))
            txttablename.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Captain_Name"))
            GridControl1.Enabled = False
            btnSave.Text = "Update"

        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain Row Double Click " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The fill runs once, in the constructor, loading only the current company's rows.
        Me.Captain_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Captain_Master, _CompanyCode)
    End Sub

    Private Sub FrmTableMaster_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
            txttablename.Focus()
            txttablename.SelectAll()
        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain Master Load " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Save runs only if the validation provider passes. ClearAll then runs whether the save
        ' succeeded, was skipped as a duplicate or failed.
        If Not DxValidationProvider1.Validate Then Exit Sub
        save()
        ClearAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub
    Private Sub FrmTableMaster_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Shortcuts: Ctrl+X closes, Ctrl+A saves, Ctrl+R resets and Ctrl+D deletes. The
            ' handlers are called with Nothing, which they never read.
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                btnSave_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain Master MyBase.KeyDown " & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Deleting is allowed only in add mode. While a record is loaded for editing, it must
            ' be updated or reset first.
            If T_ID <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' DeleteSelectedRows raises RowDeleted for the grid, whose handler writes the
                    ' deletion to the database.
                    GridView1.DeleteSelectedRows()
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception

            Dim logFile As String
            logFile = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine + "Captain Master Delete " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
End Class
