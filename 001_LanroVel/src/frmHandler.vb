' On load, the form applies a skin, finds the newest staff ledger row for the current company and
' counter, and asks the user to confirm that row's closing amount (zero when no row exists).
' Declining exits the application; confirming fills the form with the POS main control and may
' write shift rows. With no history, one Opening row is inserted. When the newest row belongs to a
' different user, a Closing row for that user and then an Opening row for the current user are
' inserted, carrying the closing amount forward. The same user continuing writes nothing.
Imports DevExpress.XtraEditors
Public Class frmHandler
    Private Sub frmHandler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
        Dim db As New DataClasses1DataContext
        ' Newest row by ID. This is Nothing when the company and counter have no history. Rows
        ' written below take their counter name from the text file, not from GblCounterName, so
        ' later lookups find them only when the two agree.
        Dim qrySM = (From i In db.Tbl_StaffMasters Where i.Company_Code = GlobalModule._CompanyCode And i.Billing_Counter = GlobalModule.GblCounterName Order By i.ID Descending Select i).FirstOrDefault
        If qrySM Is Nothing Then
            Dim dr As Integer
            ' Show returns a DialogResult, held here as an Integer and compared with
            ' DialogResult.Yes.
            dr = XtraMessageBox.Show("Do you want to Confirm your Amount := 0 ??", "Confirmation", MessageBoxButtons.YesNo)
            If dr = DialogResult.Yes Then
                ' StartTransition captures the form before frmPOSMain is added, and EndTransition
                ' animates to the new layout.
                Me.TransitionManager1.StartTransition(Me)
                Dim v As New frmPOSMain
                v.Dock = DockStyle.Fill
                Me.Controls.Add(v)
                Me.TransitionManager1.EndTransition()
                ' Removing "\bin\x86\Release" points at the project folder when running from that
                ' build output. Any other startup path is left unchanged.
                Dim FILE_NAME As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"

                Dim counterName As String = ""
                Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                ' When the file is missing, counterName stays "". An empty file yields Nothing
                ' from ReadLine.
                If System.IO.File.Exists(appFolder & "\BillingCounter.txt") = True Then
                    Using objReader As New System.IO.StreamReader(FILE_NAME)
                        counterName = objReader.ReadLine()
                    End Using
                End If
                Dim sm As New Tbl_StaffMaster
                ' This repeats the first lookup, so it normally takes the Nothing branch and
                ' starts the ledger.
                Dim qrySMB = (From i In db.Tbl_StaffMasters Where i.Company_Code = GlobalModule._CompanyCode And i.Billing_Counter = GlobalModule.GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                If qrySMB Is Nothing Then
                    ' The first row ever starts serial and shift numbering at 1 with zero
                    ' balances.
                    sm.Sr_No = 1
                    sm.Opening_Amount = 0
                    sm.Closing_Amount = 0
                    sm.Sift_No = 1
                Else
                    ' Example: last Sr_No 7, Sift_No 3, Closing_Amount 500 gives Sr_No 8, Sift_No
                    ' 4, and opening and closing of 500.
                    sm.Sr_No = qrySMB.Sr_No + 1
                    sm.Opening_Amount = qrySMB.Closing_Amount
                    sm.Closing_Amount = qrySMB.Closing_Amount
                    sm.Sift_No = qrySMB.Sift_No + 1
                End If
                sm.P_Date = DateTime.Now
                sm.Billing_Counter = counterName
                sm.UserName = GlobalModule._UserName
                sm.Type = "Opening"
                sm.Amount = 0
                sm.Cr_Dr = "CR"
                sm.Remark = ""
                sm.Doc_No = ""
                sm.Company_Code = GlobalModule._CompanyCode
                ' InsertOnSubmit only queues the row. SubmitChanges writes it to the database.
                db.Tbl_StaffMasters.InsertOnSubmit(sm)
                db.SubmitChanges()
            Else
                Application.Exit()
            End If
        Else
            Dim dr As Integer
            dr = XtraMessageBox.Show("Do you want to Confirm your Amount := " & qrySM.Closing_Amount & " ?", "Confirmation", MessageBoxButtons.YesNo)
            If dr = DialogResult.Yes Then
                Me.TransitionManager1.StartTransition(Me)
                Dim v As New frmPOSMain
                v.Dock = DockStyle.Fill
                Me.Controls.Add(v)
                Me.TransitionManager1.EndTransition()

                Dim sm1 = (From i In db.Tbl_StaffMasters Where i.Company_Code = GlobalModule._CompanyCode And i.Billing_Counter = GlobalModule.GblCounterName Order By i.ID Descending Select i).FirstOrDefault

                ' A handover happens only when the newest row belongs to another user. If the same
                ' user logs in again, the open shift continues with no new rows.
                If sm1.UserName <> GlobalModule._UserName Then

                    Dim FILE_NAME1 As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
                    Dim counterName As String = ""
                    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                    If System.IO.File.Exists(appFolder & "\BillingCounter.txt") = True Then
                        Using objReader1 As New System.IO.StreamReader(FILE_NAME1)
                            counterName = objReader1.ReadLine()
                        End Using
                    End If
                    '-----------------Closing-------------------
                    Dim sm2B As New Tbl_StaffMaster
                    Dim sm2 As New Tbl_StaffMaster
                    Dim qrySMb = (From i In db.Tbl_StaffMasters Where i.Company_Code = GlobalModule._CompanyCode And i.Billing_Counter = GlobalModule.GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                    If qrySMb Is Nothing Then
                        sm2B.Sr_No = 1
                    Else
                        sm2B.Sr_No = qrySMb.Sr_No + 1
                    End If
                    sm2B.P_Date = DateTime.Now
                    sm2B.Billing_Counter = counterName
                    ' The closing row is recorded under the previous user and keeps that user's
                    ' shift number.
                    sm2B.UserName = qrySM.UserName
                    sm2B.Type = "Closing"
                    sm2B.Opening_Amount = 0
                    ' Amount and Closing_Amount both copy the previous balance, for example 500.
                    sm2B.Amount = Convert.ToDouble(sm1.Closing_Amount)
                    sm2B.Cr_Dr = "CR"
                    sm2B.Closing_Amount = Convert.ToDouble(sm1.Closing_Amount)
                    sm2B.Remark = ""
                    sm2B.Doc_No = ""
                    sm2B.Sift_No = qrySM.Sift_No
                    sm2B.Company_Code = GlobalModule._CompanyCode
                    db.Tbl_StaffMasters.InsertOnSubmit(sm2B)
                    ' The closing row is submitted before the next lookup so that it becomes the
                    ' newest row. Example: last Sr_No 8 gives Closing 9, then Opening 10.
                    db.SubmitChanges()

                    '----------------Opening------------------------
                    Dim qrySM2 = (From i In db.Tbl_StaffMasters Where i.Company_Code = GlobalModule._CompanyCode And i.Billing_Counter = GlobalModule.GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                    If qrySM2 Is Nothing Then
                        sm2.Sr_No = 1
                    Else
                        sm2.Sr_No = qrySM2.Sr_No + 1
                    End If
                    sm2.P_Date = DateTime.Now
                    sm2.Billing_Counter = counterName
                    sm2.UserName = GlobalModule._UserName
                    ' This zero is overwritten a few lines later with the carried balance.
                    sm2.Opening_Amount = 0
                    sm2.Type = "Opening"
                    sm2.Amount = 0
                    sm2.Opening_Amount = Convert.ToDouble(sm1.Closing_Amount)
                    sm2.Cr_Dr = "CR"
                    sm2.Closing_Amount = Convert.ToDouble(sm1.Closing_Amount)
                    sm2.Remark = ""
                    sm2.Doc_No = ""
                    ' The new user's shift number is one past the previous user's shift.
                    sm2.Sift_No = qrySM.Sift_No + 1
                    sm2.Company_Code = GlobalModule._CompanyCode
                    db.Tbl_StaffMasters.InsertOnSubmit(sm2)
                    db.SubmitChanges()

                End If
            Else
                ' Declining the confirmation closes the whole application, not just this form.
                Application.Exit()
            End If
        End If

    End Sub
End Class
