' Keeps the current company's salesman records, shown in a grid bound to a dataset table, and lets
' the user add, edit and delete them. Double-clicking a row copies its fields into the editors and
' stores its ID in SalesmanID, which switches save from insert to update; ClearAll sets the ID
' back to zero, returning the form to add mode. Save checks name uniqueness through a LINQ data
' context, then writes through the binding source and table adapter, and SaveSucceeded reports the
' outcome to the button handler. Most handlers append failures to log.txt under the application's
' Setting folder.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class SalesMan_Master
    ''' <summary>
    ''' Zero means add mode; a positive value is the row loaded by double-click, and both save and
    ''' delete branch on it.
    ''' </summary>
    Dim SalesmanID As Integer = 0
    ''' <summary>
    ''' Becomes true only after the adapter Update returns without an exception; a duplicate name or
    ''' an error leaves it false.
    ''' </summary>
    Dim SaveSucceeded As Boolean = False
    Sub save()
        Try
            ' Reset first so that a success left over from an earlier save cannot trigger ClearAll
            ' after this attempt exits early.
            SaveSucceeded = False
            If SalesmanID = 0 Then
                Dim db As New NewsDBMLDataContext
                ' A name already stored in the database stops the insert with a warning. The
                ' ordering has no effect on whether a match is found.
                Dim dbSalesMan As tblSalesMan_Master = db.tblSalesMan_Masters.Where(Function(i) i.Saleman_Name = TextEdit1.Text).OrderByDescending(Function(i) i.Saleman_Name).FirstOrDefault
                If dbSalesMan IsNot Nothing Then
                    XtraMessageBox.Show("Salesman name already exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                ' AddNew appends a row and makes it current, so the calls below fill that new row;
                ' company, counter and user are written only on insert and are left as they are on
                ' update.
                SalesMan_MasterBindingSource.AddNew()
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Saleman_Code", txtSalesCode.Text)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Saleman_Name", TextEdit1.Text)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Moblie_No", txtMobileNo.Text)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Company_ID", _CompanyCode)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Counter_Name", GblCounterName)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "User_ID", _UserName)
                ' Validate commits pending editor input, EndEdit commits the current row into the
                ' dataset table, and Update then sends the table's pending inserts, changes and
                ' deletes to the database; without EndEdit the new row would be left out of the
                ' update.
                Me.Validate()
                Me.SalesMan_MasterBindingSource.EndEdit()
                SalesMan_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.SalesMan_Master)
            Else
                Dim db As New NewsDBMLDataContext
                ' Excluding the record's own ID lets it keep its name: editing ID 5 named "Ravi"
                ' without renaming finds no match, but another row named "Ravi" with ID 7 blocks
                ' the save.
                Dim dbSalesMan As tblSalesMan_Master = db.tblSalesMan_Masters.Where(Function(i) i.Saleman_Name = TextEdit1.Text And i.Salesman_ID <> Me.SalesmanID).OrderByDescending(Function(i) i.Saleman_Name).FirstOrDefault
                If dbSalesMan IsNot Nothing Then
                    XtraMessageBox.Show("Salesman name already exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                ' Moves the binding source onto the row with the loaded ID so the following calls
                ' change that row rather than whichever row was current.
                SalesMan_MasterBindingSource.Position = SalesMan_MasterBindingSource.Find("Salesman_ID", SalesmanID)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Salesman_ID", SalesmanID)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Saleman_Code", txtSalesCode.Text)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Saleman_Name", TextEdit1.Text)
                SetCurrentRowValueViaBinding(SalesMan_MasterBindingSource, "Moblie_No", txtMobileNo.Text)
                Me.Validate()
                Me.SalesMan_MasterBindingSource.EndEdit()
                SalesMan_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.SalesMan_Master)
            End If
            SaveSucceeded = True
        Catch ex As Exception
            ' Only the part of the stack trace from its last lowercase "c" onward is written after
            ' the message.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master  Save " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' On any save failure the error is logged and shown, and whatever was typed is kept.
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            SalesmanID = 0
            txtSalesCode.Text = ""
            TextEdit1.Text = ""
            txtMobileNo.Text = ""
            TextEdit1.Enabled = True
            GridControl1.Enabled = True
            txtSalesCode.Focus()
            btnSave.Text = "Add"
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master Clear " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Loads only rows for _CompanyCode, and does so before Load runs, so the grid shows only
        ' that company's salesmen.
        Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
    End Sub
    Private Sub SalesMan_Master_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
            ' Applies the phone mask to the mobile number editor.
            Mask(txtMobileNo, EnumMask.Phone)
            txtSalesCode.Focus()
            txtSalesCode.Select()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master Load " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Save runs only when every rule of the validation provider passes.
        If (Not DxValidationProvider1.Validate()) Then Return
        save()
        ' This runs only when save completed, so the form then returns to add mode; otherwise the
        ' entry is kept.
        If SaveSucceeded Then ClearAll()
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
    Private Sub SimpleButton3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Delete works only in add mode; once a row has been loaded for editing the user is
            ' told to update first. Removing the selected grid rows raises RowDeleted, which
            ' stores the deletion.
            If SalesmanID <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    GridView1.DeleteSelectedRows()
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one logs the failure but shows no message.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master Delete " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The removed row is marked deleted in the dataset table, and Update sends that delete to the
    ''' database.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Me.SalesMan_MasterBindingSource.EndEdit()
            SalesMan_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.SalesMan_Master)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master Row Delete " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' Values come from the focused row, and SalesmanID is set so that the next save
            ' updates this row instead of inserting a new one.
            SalesmanID = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Salesman_ID"))
            txtSalesCode.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Saleman_Code"))
            TextEdit1.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Saleman_Name"))
            txtMobileNo.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Moblie_No"))
            btnSave.Text = "Update"
            txtSalesCode.Focus()
            txtSalesCode.Select()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master Row Double Click " & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+X closes the form, Ctrl+A acts as the Save button (validation included), Ctrl+R clears
    ''' the editors and Ctrl+D deletes, all by calling the button handlers directly.
    ''' </summary>
    Private Sub Add_Users_New_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click_1(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' This log entry holds the full exception text, and no message is shown.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SalesMan Master MyBase.KeyDown " & Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
