' Shows and hides a shortcut panel and opens three report screens from menu items on the POS
' control. Opening the shortcut panel puts PanelControl6 on top and disables PanelControl3,
' PanelControl1 and PanelControl12. SimpleButton21 undoes exactly those changes, so the two
' handlers must stay in step. Each report item builds a fresh report object and passes it to Child
' with False. Every handler catches any exception and appends it to Setting\log.txt under the
' application startup folder.
Imports DevExpress.Utils
Imports Bunifu
Imports System.Data.SqlClient
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.IO
Imports System.Printing
Imports System.Web
Imports System.Web.Script.Serialization
Imports System.Drawing.Printing

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Delegate Sub EnterKeyEventHandler(sender As Object, e As KeyEventArgs)

    Private Sub btnShortCut_Click(sender As Object, e As EventArgs) Handles btnShortCut.Click
        Try
            PanelControl6.Visible = True
            PanelControl6.BringToFront()
            ' The three main panels stay disabled until SimpleButton21 runs, so nothing behind the
            ' shortcut panel takes input meanwhile.
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            ' The log entry is a blank line, a label, then the exception text followed by the
            ' stack trace from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS ShrotCut Button" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            ' The panel is hidden rather than sent back, and the same three panels are re-enabled.
            PanelControl6.Visible = False
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True

        Catch ex As Exception
            ' This uses the same label as the open handler, so entries from both look alike in the
            ' log.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS ShrotCut Button" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try

            ' A new report instance is built on every click, not reused.
            Child(New DailyCashCounterReport, False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Daily Cash Counter Report" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnTodaySales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTodaySales.ItemClick
        Try
            Child(New TodaySalesRecord, False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Today Sale Record Report" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCashCounter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashCounter.ItemClick
        Try
            Child(New CashCounterRecord(), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Cash Counter Record Report" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
