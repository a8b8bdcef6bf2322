' Lets the user pick a kitchen printer from the installed printers and stores its name as plain
' text in KitchenPrinter.txt. The constructor's mode string decides whether load pre-fills the
' combo from that file ("Edit") and how saving behaves. Saving, clearing and closing are reachable
' both by buttons and by Ctrl shortcuts. Errors are appended to Setting\log.txt under the startup
' path.
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Public Class FrmKitchenPrint_Master
    ''' <summary>
    ''' Mode passed to the constructor; only the exact value "Edit" selects edit behaviour, and any
    ''' other value is treated as a new entry.
    ''' </summary>
    Dim Gblval As String = ""
    ''' <summary>
    ''' Empties the combo text and leaves the caret in it so a new name can be typed or chosen at
    ''' once.
    ''' </summary>
    Private Sub ClearAll()
        Try
            CmdPrint.Text = ""
            CmdPrint.Focus()
            CmdPrint.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Kitchen Printer Clear " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Appends every installed printer name without clearing first, so each further call adds
    ''' duplicate entries.
    ''' </summary>
    Public Sub Fill_PrinterName()
        For Each printer As String In PrinterSettings.InstalledPrinters
            CmdPrint.Items.Add(printer)
        Next
    End Sub
    Sub New(ByVal val As String)
        InitializeComponent()
        Gblval = val
    End Sub
    Private Sub FrmTableMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The inner handler only rethrows, so load failures reach the outer handler, which
            ' logs them without showing a message.
            Try
                If Gblval = "Edit" Then
                    Dim appFolder As String
                    ' For example, "C:\App\bin\x86\Release" becomes "C:\App", giving
                    ' "C:\App\KitchenPrinter.txt". From any other folder the replace does nothing
                    ' and the file sits beside the executable.
                    appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
                    Dim FileName As String
                    FileName = appFolder & "\KitchenPrinter.txt"

                    If File.Exists(FileName) Then
                        CmdPrint.Text = File.ReadAllText(FileName)
                    End If
                End If
                ' Runs after the saved name is placed in the combo text, so the list is filled
                ' without replacing that text.
                Fill_PrinterName()

                CmdPrint.Focus()
                CmdPrint.SelectAll()
            Catch ex As Exception
                Throw
            End Try
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Waiter Master Load " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If Gblval = "Edit" Then


                If CmdPrint.Text.ToString <> "" Then
                    Dim appFolder As String
                    appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
                    Dim FileName As String
                    FileName = appFolder & "\KitchenPrinter.txt"
                    ' In Edit mode the name is written only when the file already exists.
                    ' Otherwise nothing is saved and the form stays open with no message.
                    If File.Exists(FileName) Then
                        File.WriteAllText(FileName, CmdPrint.Text.ToString)
                        Me.Close()
                    End If

                Else
                    MessageBox.Show("Please Select Printer Name...!!")
                End If
            Else
                If CmdPrint.Text.ToString <> "" Then
                    Dim appFolder As String
                    appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
                    Dim FileName As String
                    FileName = appFolder & "\KitchenPrinter.txt"


                    ' Creates or overwrites the file, then publishes the chosen name through
                    ' GblCounterName; only this branch sets that value.
                    File.WriteAllText(FileName, CmdPrint.Text.ToString)
                    GblCounterName = CmdPrint.Text.ToString
                    Me.Close()

                Else
                    MessageBox.Show("Please select Printer Name...!!")
                End If
            End If

        Catch ex As Exception
            ErrorMessage(ex)
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Kitchen Printer Save " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub
    Private Sub FrmTableMaster_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.X Then

                Me.Close()

            ElseIf e.Control = True And e.KeyCode = Keys.S Then
                ' The handlers ignore sender and e, so passing Nothing is enough to reuse them for
                ' Ctrl+S and Ctrl+R.
                btnSave_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & " Waiter Master MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

End Class
