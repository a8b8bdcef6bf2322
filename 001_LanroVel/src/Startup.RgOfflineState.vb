' The partial Startup ribbon form builds empty DataTable schemas for KOT data and supervises the
' Rg_Offline_WebSoc connection. RgOffline_CheckState polls the socket while Rg_Offline is true: it
' reopens it when closed, sends a PING every PingInterval seconds, and restarts it when PongTime
' falls behind. Every status line goes through RgOffline_AddLog, which prepends text under a lock,
' so the newest entry comes first. The stop button clears Rg_Offline so the loop ends, and closing
' the form closes the socket and aborts thr_RgOffline.
Imports System.Threading
Imports DevExpress.XtraBars

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Enum RolemodeDB As Integer
        OnlyForLocalPC = 0
        OnlyForMasterPC = 1
        OnlyForMyPC = 2
    End Enum

    ''' <summary>
    ''' Each call returns a new, empty table with two string columns, KotNo and Detail, for the
    ''' caller to fill.
    ''' </summary>
    Public Function ReturnDataTable() As DataTable
        Dim returndata As New DataTable
        returndata.Columns.Add("KotNo", GetType(System.String))
        returndata.Columns.Add("Detail", GetType(System.String))

        Return returndata
    End Function

    ''' <summary>
    ''' Builds an empty item-line schema. Text fields are String, rates, taxes, quantities and
    ''' amounts are Double, weightfrommachine is Boolean, and Company_Code and Kot_No are Int32. Row
    ''' values must convert to these column types or the DataTable rejects them.
    ''' </summary>
    Function DetailDataTable() As DataTable
        Dim TempItemDetail As New DataTable

        TempItemDetail.Columns.Add("Item", GetType(System.String))
        TempItemDetail.Columns.Add("Type", GetType(System.String))
        TempItemDetail.Columns.Add("HSN_SAC", GetType(System.String))
        TempItemDetail.Columns.Add("Saving", GetType(System.Double))
        TempItemDetail.Columns.Add("_1_Rate", GetType(System.Double))
        TempItemDetail.Columns.Add("stablerate", GetType(System.Double))
        TempItemDetail.Columns.Add("Taxable_Values", GetType(System.Double))
        TempItemDetail.Columns.Add("_1_Discount", GetType(System.Double))
        TempItemDetail.Columns.Add("Total_Discount", GetType(System.Double))
        TempItemDetail.Columns.Add("SGST", GetType(System.Double))
        TempItemDetail.Columns.Add("SGST_Amt_", GetType(System.Double))
        TempItemDetail.Columns.Add("CGST", GetType(System.Double))
        TempItemDetail.Columns.Add("CGST_Amt_", GetType(System.Double))
        TempItemDetail.Columns.Add("CESS", GetType(System.Double))
        TempItemDetail.Columns.Add("CESS_Amt_", GetType(System.Double))
        TempItemDetail.Columns.Add("Total_Amt_", GetType(System.Double))
        TempItemDetail.Columns.Add("mesure", GetType(System.String))
        TempItemDetail.Columns.Add("weightfrommachine", GetType(System.Boolean))
        TempItemDetail.Columns.Add("posweight", GetType(System.String))
        TempItemDetail.Columns.Add("WithoutGSTRate_New", GetType(System.Double))
        TempItemDetail.Columns.Add("withoutGSTTotal", GetType(System.Double))
        TempItemDetail.Columns.Add("B2cTaxable", GetType(System.Double))
        TempItemDetail.Columns.Add("Quantity", GetType(System.Double))
        TempItemDetail.Columns.Add("Remark", GetType(System.String))
        TempItemDetail.Columns.Add("Company_Code", GetType(System.Int32))
        TempItemDetail.Columns.Add("Kot_No", GetType(System.Int32))

        Return TempItemDetail
    End Function

    ''' <summary>
    ''' Logs only when the error arrives while the socket is still Connecting, which means a
    ''' connection attempt failed. Errors in any other state pass silently, and reconnecting is left
    ''' to RgOffline_CheckState.
    ''' </summary>
    Private Sub RgOffline_WebSocError(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Connecting Then
                RgOffline_AddLog("Unable to Connect to Recharge Grid-->" & Date.Now & vbCrLf)
            End If
        Catch ex As Exception
            RgOffline_AddLog(Date.Now & "Error IN Rg_Offline_WebSoc :" & ex.Message & ex.StackTrace.ToString & vbCrLf)
            RgOffline_AddLog("=========================================================================================================")
        End Try
    End Sub

    ''' <summary>
    ''' The polling loop and the socket event handlers both write RgOffline_Log, so they share this
    ''' lock.
    ''' </summary>
    Private ReadOnly RgOffline_LogLock As New Object

    Private Sub RgOffline_AddLog(ByVal text As String)
        SyncLock RgOffline_LogLock
            ' String.Insert returns a new string, so the read and the reassignment must happen
            ' together inside the lock or concurrent entries could be lost.
            RgOffline_Log = RgOffline_Log.Insert(0, text)
        End SyncLock
    End Sub

    Private Sub btnRGStop_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRGStop.ItemClick
        Try
            setreg(_ProductName, "RegStart", 0)
            btnRGStart.Enabled = True
            btnRGStop.Enabled = False
            ' Rg_Offline must be cleared before Close. Otherwise the loop's Closed branch would
            ' reopen the socket on its next pass.
            Rg_Offline_Connect = False
            Rg_Offline = False
            Rg_Offline_WebSoc.Close()
        Catch ex As Exception
            RgOffline_AddLog(Date.Now & "Error IN btnRGStop :" & ex.Message & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Blocks with Thread.Sleep until Rg_Offline turns false, so it must not run on the UI thread.
    ''' </summary>
    Private Sub RgOffline_CheckState()
        Try
            Do While Rg_Offline = True
                If Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Connecting Then
                    RgOffline_AddLog(" WebSocket Connecting-->" & Date.Now & vbCrLf)
                    Thread.Sleep(3000)
                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Open Then
                    RgOffline_AddLog(" WebSocket Open-->" & Date.Now & vbCrLf)

                    Try
                        ' With PingInterval = 30, a PING is sent once more than 30 seconds have
                        ' passed since PingTime. Each Open pass sleeps about 2 seconds in total,
                        ' so the check runs roughly every 2 seconds.
                        If (DateTime.Now - PingTime).TotalSeconds > PingInterval Then

                            Rg_Offline_WebSoc.Send("PING," & getreg(_ProductName, "RegUserName") & "")
                            RgOffline_AddLog(" PING-->" & Date.Now & vbCrLf)
                            PingTime = DateTime.Now
                            ' If PongTime is older than twice the interval (60 seconds in the
                            ' example), the socket is closed, given 3 seconds, and reopened. Both
                            ' timestamps are then reset so the restart does not fire again on the
                            ' next pass.
                            If (DateTime.Now - PongTime).TotalSeconds > PingInterval + PingInterval Then
                                RgOffline_AddLog(" Restarting RgOffline Server -->" & Date.Now & vbCrLf)

                                Rg_Offline_WebSoc.Close()
                                Thread.Sleep(3000)
                                Rg_Offline_WebSoc.Open()
                                PingTime = DateTime.Now
                                PongTime = DateTime.Now
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                    Thread.Sleep(1000)
                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Closing Then
                    RgOffline_AddLog(" WebSocket Closing-->" & Date.Now & vbCrLf)
                    Thread.Sleep(3000)
                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Closed Then
                    RgOffline_AddLog(" WebSocket Closed-->" & Date.Now & vbCrLf)
                    Thread.Sleep(3000)
                    ' The state is checked again after the sleep, so Open is not called while a
                    ' connection attempt has already started.
                    If Rg_Offline_WebSoc.State <> WebSocket4Net.WebSocketState.Connecting Then
                        Rg_Offline_WebSoc.Open()
                    End If
                End If
                ' This sleep runs on every pass, so a closed socket is retried about every 4
                ' seconds (3000 + 1000 ms).
                Thread.Sleep(1000)
            Loop
        Catch ex As Exception
            RgOffline_AddLog(Date.Now & "Error IN CheckStateRg_Offline :" & ex.Message & ex.StackTrace.ToString & vbCrLf)
            RgOffline_AddLog("=========================================================================================================")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new frmMain through Child with False and discards any exception.
    ''' </summary>
    Private Sub BarButtonItem253_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem253.ItemClick
        Try
            Child(New frmMain, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem254_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem254.ItemClick
        Try
            Child(New FrmMain_LOGFile, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The socket is closed before the thread is aborted. Both catches are empty, so the form
    ''' always finishes closing.
    ''' </summary>
    Private Sub Startup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Rg_Offline_WebSoc IsNot Nothing Then
                Rg_Offline_WebSoc.Close()
            End If
            If thr_RgOffline IsNot Nothing Then

                thr_RgOffline.Abort()
            End If
        Catch ex As ThreadAbortException
        Catch ex As Exception
        End Try

    End Sub

End Class
