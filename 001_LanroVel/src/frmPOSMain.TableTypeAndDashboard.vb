' Handles the table-type edit panel and the dashboard launch for the POS control. Saving looks up
' the current table by the global name and id, writes the new type through a LINQ to SQL context,
' then hides the panel; cancelling hides it without saving. Errors are appended to Setting\log.txt
' under the startup path.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Columns
Imports System.IO
Imports System.Data.SqlTypes
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports System.Data.Linq
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports System.Security
Imports DevExpress.XtraEditors.Controls
Imports LanroVel.BrasatixPOSRestaurant.WebReference
Imports ShivaArchiveExpress

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "TableType"


    Private Sub SimpleButton31_Click(sender As Object, e As EventArgs) Handles SimpleButton31.Click
        Try
            ' The guard checks CmbType, while the value actually written comes from
            ' ComboBoxEdit3.Text.
            If CmbType.SelectedItem <> "" Then
                Dim db As New NewsDBMLDataContext
                Dim r As tblTable_Master

                ' When GblTableId is zero, no query runs and only the warning in the Else branch
                ' is shown.
                If GblTableId <> 0 Then
                    ' ToList(0) takes the first row matching both name and id; an empty result
                    ' throws, and the outer Catch logs it.
                    r = (From i In db.tblTable_Masters Where i.Table_Name = GblTableName And i.Table_ID = GblTableId).ToList(0)

                    If r IsNot Nothing Then
                        With r
                            .Type = Me.ComboBoxEdit3.Text

                        End With
                        ' A failed SubmitChanges is logged and reported here: the panel stays open
                        ' and lblOldType keeps its text.
                        Try

                            ' The panel is closed and the label cleared only after this update
                            ' succeeds.
                            db.SubmitChanges()
                            XtraMessageBox.Show("SuccessFull Edit Type", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            CmbType.SelectedText = ""

                            PnlTableType.Visible = False
                            lblOldType.Text = ""
                        Catch ex As Exception
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton31_Click SubmitChanges" & Environment.NewLine & ex.Message.ToString & ex.StackTrace)
                            XtraMessageBox.Show("Could not save the table type." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                    End If
                Else
                    XtraMessageBox.Show("Please Select Table Type!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Catch ex As Exception
            ' Unlike the inner Catch, this logs only the stack-trace tail from its last "c"
            ' onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton31_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Cancel clears the same state as a successful save, without touching the database.
    ''' </summary>
    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        PnlTableType.Visible = False
        lblOldType.Text = ""
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
            FindForm.WindowState = FormWindowState.Minimized
            Dim obj As New DashBoard

            ' ShowDialog blocks until the dashboard closes, so the host form stays minimized for
            ' exactly that span.
            obj.ShowDialog()
            FindForm.WindowState = FormWindowState.Maximized

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  BarButtonItem6.ItemClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

#End Region

End Class
