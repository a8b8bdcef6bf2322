' Records a cash day-end close for the current counter and user. The constructor puts the expected
' amount into txtAmount. The user types the counted closing amount, and leaving that field writes
' the difference into lblDiffAmt. The save button refuses a second close for today's date, stores
' the close through the binding source and table adapter, and then calls Save_StaffMaster to add
' an "Adjust" row to the staff ledger through LINQ to SQL. Both saves parse lblDiffAmt, so the
' Leave handler must have run first, and every handler logs its failures to Setting\log.txt.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class FrmDayEndProcess

    Sub New(ByVal Amount As Double)
        InitializeComponent()
        txtAmount.Text = Amount.ToString()
    End Sub
    Public Sub Save_StaffMaster()
        Try
            Dim db As New DataClasses1DataContext
            ' Finds the newest ledger row by ID for this user, company and global counter, so the
            ' new row can carry on that row's closing and shift.
            Dim singleStaffInfo As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.UserName = GlobalModule._UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            Dim counterName As String
            Dim appFolder As String
            ' This only changes the path when the app runs from that build output folder, so the
            ' text file is read from the project folder.
            appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")

            Dim FilePath As String = appFolder & "\BillingCounter.txt"
            ' The counter name stays empty if the file is missing, and that empty value is stored
            ' in Billing_Counter below. The queries filter on GblCounterName, not on the value
            ' read from this file.
            counterName = ""
            If System.IO.File.Exists(appFolder + "\BillingCounter.txt") Then
                Using reader As System.IO.TextReader = New System.IO.StreamReader(FilePath)

                    counterName = reader.ReadLine()
                End Using
            End If

            ' Takes the newest row for the counter across all users, so serial numbers run per
            ' counter, for example last Sr_No 41 gives 42 and no row gives 1.
            Dim CountData As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault


            Dim p As New Tbl_StaffMaster

            With p
                If CountData IsNot Nothing Then

                    .Sr_No = CountData.Sr_No + 1
                Else
                    .Sr_No = 1
                End If
                .P_Date = Date.Now()
                .Billing_Counter = counterName
                .UserName = _UserName
                .Type = "Adjust"
                .Amount = Convert.ToDouble(txtCloseAmount.Text)
                ' If expected is 500 and closing is 520, the row is CR with difference 20. If
                ' closing is 470, it is DR with -30. An equal amount falls to DR.
                If [Convert].ToDouble(txtAmount.Text) < [Convert].ToDouble(txtCloseAmount.Text) Then
                    .Cr_Dr = "CR"
                    .Closing_Amount = [Convert].ToDouble(lblDiffAmt.Text)
                Else
                    .Cr_Dr = "DR"
                    .Closing_Amount = [Convert].ToDouble(lblDiffAmt.Text)
                End If
                ' An earlier ledger row for this user on this counter, when present, gives its
                ' closing as the new opening.
                If singleStaffInfo IsNot Nothing Then
                    .Opening_Amount = [Convert].ToDouble(singleStaffInfo.Closing_Amount)
                    .Sift_No = singleStaffInfo.Sift_No
                End If
                .Remark = "Day End Process"
                .Doc_No = ""
                .Company_Code = GlobalModule._CompanyCode
            End With
            db.Tbl_StaffMasters.InsertOnSubmit(p)
            db.SubmitChanges()
        Catch ex As Exception
            ' The log entry appends the stack trace from its last "c" onward after the full
            ' exception text.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS SAVE STAFF ---" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            XtraMessageBox.Show("Day end was saved, but the staff ledger entry could not be saved.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub
 
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try


            Dim context As New DataClasses1DataContext
            ' Any DayEndProcess row dated today blocks a new close, whatever its counter or
            ' company.
            Dim singleDayEndInfo As DayEndProcess = (From i In context.DayEndProcesses Where i.DayEndDate = Now.Date).OrderByDescending(Function(i) i.DayEndDate).Select(Function(i) i).FirstOrDefault
            If singleDayEndInfo IsNot Nothing Then
                XtraMessageBox.Show("Today Exists record", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Each column is set on the newly added current row. Validate and EndEdit push pending
            ' edits into the DataTable before Update writes it to the database.
            Me.DayEndProcessBindingSource.AddNew()
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Date", Now.Date)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Amount", txtAmount.Text)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Close_Amount", txtCloseAmount.Text)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Diff_Amount", lblDiffAmt.Text)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Counter_Name", GlobalModule.GblCounterName)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "User_ID", GlobalModule._UserName)
            GlobalModule.SetCurrentRowValueViaBinding(Me.DayEndProcessBindingSource, "Company_ID", GlobalModule._CompanyCode)
            Me.Validate()
            Me.DayEndProcessBindingSource.EndEdit()
            Me.DayEndProcessTableAdapter.Update(Me.DrateNex_OfficeDataSet.DayEndProcess)
            ' The ledger entry is written only after the closing row is stored. Save_StaffMaster
            ' logs its own exceptions and warns the user, so the form still closes even if that insert fails.
            Save_StaffMaster()
            Me.Close()
        Catch ex As Exception
            ' A failure here leaves the form open without any message, and the ledger entry is
            ' skipped.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS SAVE BTN---" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    Private Sub FrmDayEndProcess_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Focus starts on the closing amount so leaving it triggers the difference
            ' calculation.
            txtCloseAmount.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS LOAD EVENT---" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    Private Sub txtCloseAmount_Leave(sender As Object, e As EventArgs) Handles txtCloseAmount.Leave
        Try
            ' The difference is closing minus expected. Non-numeric text throws, gets logged, and
            ' leaves the label's previous value in place.
            lblDiffAmt.Text = Convert.ToDouble(txtCloseAmount.Text) - Convert.ToDouble(txtAmount.Text)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS LEAVE EVENT---" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
