' On load, applies the skin, shows the captain screens and keeps the per-counter shift log in
' Tbl_StaffMasters in step with the user now signing in. Every read of the log takes the newest
' row (highest ID) for _CompanyCode and GblCounterName. Each inserted row takes that newest row's
' Sr_No plus one. With no row yet, a first Opening row is written; when the newest row belongs to
' another user, a Closing row for that user and then an Opening row for the current user are
' saved, carrying the balance across.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars.Alerter
Imports System
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraReports.UI
Imports System.Web
Imports System.Web.HttpServerUtility
Imports DevExpress.XtraSplashScreen
Public Class frmHandlerCaptain



    '******************************************************************************
    'Form_Load
    '******************************************************************************
    Private Sub frmHandler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bonus skins are registered before _SkinName is applied so a skin from that set can be
        ' found by name.
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(GlobalModule._SkinName)
        Dim dbA As New DataClasses1DataContext

        ' Nothing here means this counter has no log yet, which decides between the two branches
        ' below.
        Dim obj = (From i In dbA.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
        If obj Is Nothing Then

            TransitionManager1.StartTransition(Me)
            ' Both branches build the same screen: FrmTableDisplay through Child, then
            ' FrmCaptain_Main filling the form, inside one transition.
            Child(New FrmTableDisplay, False)
            Me.Controls.Add(New FrmCaptain_Main With {.Dock = DockStyle.Fill})
            TransitionManager1.EndTransition()


            ' Removing the release build folder points the lookup at the project folder when run
            ' from there. Only the first line is read, and the name stays empty if the file is
            ' missing.
            Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim filename As String = appFolder & "\BillingCounter.txt"
            Dim counterName As String = ""
            If File.Exists(appFolder + "\BillingCounter.txt") Then

                Using sr As TextReader = New StreamReader(filename)
                    counterName = sr.ReadLine()
                End Using

            End If


            Dim m As New Tbl_StaffMaster
            With m

                Dim objL = (From i In dbA.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                If objL IsNot Nothing Then
                    ' A found row is continued: newest Sr_No 7, Sift_No 3, Closing_Amount 500
                    ' gives Sr_No 8, Sift_No 4 and 500 as opening and closing. Otherwise counting
                    ' starts at 1 with zero amounts.
                    .Sr_No = objL.Sr_No + 1
                    .Opening_Amount = objL.Closing_Amount
                    .Closing_Amount = objL.Closing_Amount
                    .Sift_No = objL.Sift_No + 1
                Else
                    .Sr_No = 1
                    .Opening_Amount = 0
                    .Closing_Amount = 0
                    .Sift_No = 1
                End If

                .P_Date = Date.Now
                ' The stored counter is the name from the file, while every query filters by
                ' GblCounterName.
                .Billing_Counter = counterName
                .UserName = _UserName
                .Type = "Opening"
                .Amount = 0
                .Cr_Dr = "CR"
                .Remark = ""
                .Doc_No = ""
                .Company_Code = _CompanyCode


            End With

            dbA.Tbl_StaffMasters.InsertOnSubmit(m)
            dbA.SubmitChanges()

        Else


            TransitionManager1.StartTransition(Me)
            Child(New FrmTableDisplay, False)
            Me.Controls.Add(New FrmCaptain_Main With {.Dock = DockStyle.Fill})
            TransitionManager1.EndTransition()


            Dim obj1 = (From i In dbA.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault



            ' A user other than the newest row's means a handover; the same user signing in again
            ' writes nothing.
            If _UserName <> obj1.UserName Then

                Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                Dim filename As String = appFolder & "\BillingCounter.txt"
                Dim counterName As String = ""
                If File.Exists(appFolder + "\BillingCounter.txt") Then

                    Using sr As TextReader = New StreamReader(filename)
                        counterName = sr.ReadLine()
                    End Using

                End If

                Dim objL = (From i In dbA.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault

                Dim mc As New Tbl_StaffMaster
                Dim mo As New Tbl_StaffMaster
                With mc
                    If objL IsNot Nothing Then
                        .Sr_No = objL.Sr_No + 1

                    Else
                        .Sr_No = 1

                    End If

                    .P_Date = Date.Now
                    .Billing_Counter = counterName
                    ' The Closing row is written for the previous user and keeps that user's shift
                    ' number and final balance.
                    .UserName = obj.UserName
                    .Type = "Closing"
                    .Opening_Amount = 0
                    .Amount = Convert.ToDouble(obj1.Closing_Amount)
                    .Cr_Dr = "CR"
                    .Closing_Amount = Convert.ToDouble(obj1.Closing_Amount)
                    .Remark = ""
                    .Doc_No = ""
                    .Sift_No = obj.Sift_No
                    .Company_Code = _CompanyCode


                End With
                dbA.Tbl_StaffMasters.InsertOnSubmit(mc)
                ' Saving before the re-query lets obj3 see this Closing row, so the Opening row
                ' gets the next Sr_No instead of the same one.
                dbA.SubmitChanges()


                Dim obj3 = (From i In dbA.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault


                ' Newest row Sr_No 7, user A, shift 3, closing 500, with B signing in, gives
                ' Closing 8 for A in shift 3, then Opening 9 for B in shift 4 with 500 opening and
                ' closing.
                With mo
                    If obj3 IsNot Nothing Then
                        .Sr_No = obj3.Sr_No + 1

                    Else
                        .Sr_No = 1

                    End If

                    .P_Date = Date.Now
                    .Billing_Counter = counterName
                    .UserName = _UserName
                    .Opening_Amount = 0
                    .Type = "Opening"
                    .Amount = 0
                    ' Replaces the zero set above with the previous closing balance.
                    .Opening_Amount = Convert.ToDouble(obj1.Closing_Amount)
                    .Cr_Dr = "CR"
                    .Closing_Amount = Convert.ToDouble(obj1.Closing_Amount)
                    .Remark = ""
                    .Doc_No = ""
                    .Sift_No = obj.Sift_No + 1
                    .Company_Code = _CompanyCode

                End With
                dbA.Tbl_StaffMasters.InsertOnSubmit(mo)
                dbA.SubmitChanges()
            End If
        End If

    End Sub

End Class
