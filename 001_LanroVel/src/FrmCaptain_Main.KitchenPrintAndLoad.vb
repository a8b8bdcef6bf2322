' Builds receipt codes, prints kitchen order tickets, reads a value from a serial port, maps
' function keys to actions and prepares the sale screen and its item grids. Receipt numbers come
' from a counter in the current CompanyBindingSource row, which is raised before each code is
' formatted. Kitchen tickets are built by POS_KitchenPrint, sent to the printer named in
' KitchenPrinter.txt and then shown in preview. Errors are appended to Setting\log.txt under the
' startup path. The load handler sets up the grid columns before it loads the KOT number and data
' and starts Timer1.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraReports.UI
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Runtime.InteropServices

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Global Event"
#End Region


    ''' <summary>
    ''' Returns the receipt prefix plus the next counter value, zero-padded to _InvoiceLength
    ''' digits, and stores that value back as the new last receipt.
    ''' </summary>
    Function GETCODE_Receipt()
        Dim receiptCode As String
        Dim lastReceipt As Integer


        Dim digit As Integer
        ' Builds a format of _InvoiceLength zeros. For example, a length of 4 gives "0000", so a
        ' value of 42 formats as "0042".
        Dim stLast As New StringBuilder
        digit = 1
        For digit = 1 To _InvoiceLength
            stLast.Append("0")
        Next

        ' Val gives 0 for a blank or non-numeric stored value, so the first code is then numbered
        ' 1.
        lastReceipt = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        ' The counter is written before the code is returned, so every call uses up a number even
        ' if the receipt is never saved.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", lastReceipt + 1)
        receiptCode = _NewReceiptPrefix + String.Format("{0:" & stLast.ToString & "}", lastReceipt + 1)

        GETCODE_Receipt = receiptCode

    End Function

    ''' <summary>
    ''' Prints the kitchen ticket for the given id and KOT number, then shows it in a preview
    ''' dialog.
    ''' </summary>
    Function Report_kitchen(id As String, Kot_NO As Integer)

        Try
            WaitStart()
            Dim kitchenReport As New POS_KitchenPrint(id, Kot_NO)
            Dim printTool As New ReportPrintTool(kitchenReport)
            WaitStop()
            Try

                Dim KitchenPath As String
                Dim KitchenContent As String
                Dim printerFilePath As String
                KitchenContent = String.Empty
                ' Removes the "\bin\x86\Release" part of the startup path so that the printer file
                ' is looked for in the folder above the build output.
                KitchenPath = Application.StartupPath.Replace("\bin\x86\Release", "")
                printerFilePath = KitchenPath + "\KitchenPrinter.txt"


                If File.Exists(printerFilePath) Then

                    KitchenContent = File.ReadAllText(printerFilePath).Trim()

                End If
                ' The whole file content, without leading or trailing line breaks and spaces, is
                ' used as the printer name.
                printTool.PrinterSettings.PrinterName = KitchenContent

                ' A failure while printing is logged by the catch below, and the preview is still
                ' shown afterwards.
                printTool.Print()

            Catch ex As Exception
                Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
                File.AppendAllText(logPath, Environment.NewLine & "Pos Reprot Kitchen Print" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

            printTool.ShowPreviewDialog()

        Catch ex As Exception
            WaitStop()
            Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logPath, Environment.NewLine & "Pos  Reprot Kitchen1 Reprot" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Reads lines from COM5 until six readings have been collected. If the first and sixth
    ''' readings match, that value is returned; otherwise the readings are cleared and collection
    ''' starts again.
    ''' </summary>
    Private Function serialtohere()
        Dim Port As System.IO.Ports.SerialPort = Nothing
        Try
            Dim i As Integer
            Dim Num(6) As Integer
            i = -1
            Port = My.Computer.Ports.OpenSerialPort("COM5")
            ' ReadTimeout is in milliseconds. When a read times out, ReadLine throws, and the
            ' catch below logs the error and rethrows it.
            Port.ReadTimeout = 9600

            While (True)
                Dim reading As String = Port.ReadLine()
                If reading Is Nothing Then
                    Throw New Exception("No")
                End If

                i = i + 1
                ' Each line is converted implicitly to an Integer, so text that is not numeric
                ' throws here.
                Num(i) = reading

                ' Once i reaches 5, slots 0 through 5 hold six readings.
                If i > 4 Then
                    If Num(0) = Num(5) Then
                        serialtohere = Num(0)
                        Exit While
                    Else
                        Num(0) = 0
                        Num(1) = 0
                        Num(2) = 0
                        Num(3) = 0
                        Num(4) = 0
                        Num(5) = 0
                        i = -1
                    End If
                End If
            End While
        Catch ex As Exception
            Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logPath, Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            ' Callers receive a plain exception with the message "No" rather than the original
            ' error. The Finally block still closes the port.
            Throw New Exception("No")
        Finally
            If Port IsNot Nothing Then
                Port.Close()
            End If

        End Try

    End Function

    ''' <summary>
    ''' Maps F3, F4, F5, F7, F8, F9, F11 and F12 to their click handlers, passing Nothing as
    ''' arguments. F1 and F10 do nothing. Every key is still passed on to the base class, so the
    ''' default handling also runs.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
                    ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData
            Case Keys.F1

            Case Keys.F3
                SimpleButton3_Click(Nothing, Nothing)
            Case Keys.F4

                BarButtonItem2_ItemClick(Nothing, Nothing)
            Case Keys.F5
                BarButtonItem1_ItemClick(Nothing, Nothing)
            Case Keys.F7
                BarButtonItem4_ItemClick(Nothing, Nothing)
            Case Keys.F8
                SimpleButton11_Click_1(Nothing, Nothing)
            Case Keys.F9
                SimpleButton20_Click(Nothing, Nothing)
            Case Keys.F10

            Case Keys.F11
                SimpleButton4_Click(Nothing, Nothing)
            Case Keys.F12
                SimpleButton9_Click(Nothing, Nothing)

        End Select

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Lets subclasses or callers raise EnterKeyPressed without access to the event.
    ''' </summary>
    Protected Overridable Sub OnEnterKeyPressed()
        RaiseEvent EnterKeyPressed(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Sets the skin and the column captions and visibility first, then loads the KOT number and
    ''' its data, and starts Timer1 last. An exception logs only its message and skips the remaining
    ''' steps.
    ''' </summary>
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DockPanel2.Width = 750
            BonusSkins.Register()
            SkinManager.EnableFormSkins()
            UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
            colQuantity.Visible = True
            stablerate.Caption = "SRate"
            GridColumn2.Visible = False
            colweightfrommachine.Visible = False
            colposweight.Caption = "Qty"
            colWithoutGSTRate.Caption = "Rate"
            stablerate.Visible = False
            colWithoutGSTRate.Visible = False
            colWithoutGSTDiscount.Visible = False
            colwithoutGSTTotal.Caption = "Total"
            colWithoutGSTRate_New.Caption = "MRP"
            colTotalAmt_.Visible = True
            colGSTDiscount.Visible = False
            Get_KotNo()
            FillKotData()
            Timer1.Start()


        Catch ex As Exception
            Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logPath, Environment.NewLine & "POS Load Event " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs)
        LeaveOrEditvalueEvent()
    End Sub

    ''' <summary>
    ''' Applies the leave or edit logic, resizes the columns to fit their content and commits the
    ''' focused row's edits.
    ''' </summary>
    Private Sub GridView5_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView5.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView5.BestFitColumns()
        GridView5.UpdateCurrentRow()
    End Sub


    ''' <summary>
    ''' Applies the column formats again each time the row count changes. Columns are matched by the
    ''' full name of their type.
    ''' </summary>
    Private Sub GridView5_RowCountChanged(sender As Object, e As EventArgs) Handles GridView5.RowCountChanged
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView5.Columns
            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            ' Double columns show two decimals and get a footer sum. For example, values 1000 and
            ' 234.5 show a total of 1,234.50 under a culture that uses commas and periods.
            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = FormatType.Numeric
                column.DisplayFormat.FormatString = "{0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = "{0:n2}"
            End If
        Next
    End Sub

End Class
