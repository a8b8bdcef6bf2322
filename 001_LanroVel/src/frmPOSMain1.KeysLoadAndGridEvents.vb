' Wires function-key shortcuts, the control's load-time setup and grid event handling for the
' point-of-sale screen. On load, a stored print setting picks the RadioGroup1 option, grid columns
' are hidden or renamed, a leave handler is attached, Fill_SaleAmt runs and Timer1 starts. Grid
' row and column moves call LeaveOrEditvalueEvent, then refit and commit the current row.
' GridView5 reformats its date and Double columns whenever its row count changes.
Imports System.Net.NetworkInformation
Imports System.Data.SqlClient
Imports System.IO

Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts
Imports DevExpress.Data.Helpers
Imports Newtonsoft.Json
Imports System.Threading
Imports System.Web.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Key Pressed"

    ''' <summary>
    ''' Each function key from F1 to F12 calls an existing click handler with Nothing for both
    ''' sender and event arguments, so those handlers must not depend on either. The key is always
    ''' passed on to the base class afterwards, so it is not marked as handled here.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.F1 Then
            SimpleButton2_Click(Nothing, Nothing)
        ElseIf keyData = Keys.F2 Then
            TextEdit2.Focus()
        ElseIf keyData = Keys.F3 Then
            SimpleButton3_Click(Nothing, Nothing)
        ElseIf keyData = Keys.F4 Then
            BarButtonItem2_ItemClick(Nothing, Nothing)
        ElseIf keyData = Keys.F5 Then
            BarButtonItem1_ItemClick(Nothing, Nothing)
        ElseIf keyData = Keys.F6 Then
            BarButtonItem3_ItemClick(Nothing, Nothing)
        ElseIf keyData = Keys.F7 Then
            BarButtonItem4_ItemClick(Nothing, Nothing)
        ElseIf keyData = Keys.F8 Then
            SimpleButton11_Click_1(Nothing, Nothing)
        ElseIf keyData = Keys.F9 Then
            SimpleButton20_Click(Nothing, Nothing)
        ElseIf keyData = Keys.F10 Then
            SimpleButton5_Click_1(Nothing, Nothing)
        ElseIf keyData = Keys.F11 Then
            SimpleButton4_Click(Nothing, Nothing)
        ElseIf keyData = Keys.F12 Then
            SimpleButton9_Click(Nothing, Nothing)
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function


    ''' <summary>
    ''' Raises EnterKeyPressed with this control as sender and arguments for the Enter key.
    ''' </summary>
    Protected Overridable Sub OnEnterKeyPressed()
        RaiseEvent EnterKeyPressed(Me, New KeyEventArgs(Keys.Enter))
    End Sub


#End Region

#Region "Form_Load"
    Private Sub New_Sale_Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            DockPanel2.Width = 650

            ' getreg is called again for each comparison. Only the values "0" to "5" change the
            ' selection, each to the matching index, so "3" selects index 3. Any other value
            ' leaves RadioGroup1 as it was.
            If getreg(_ProductName, "regposwiprint") = "0" Then
                RadioGroup1.SelectedIndex = 0

            End If

            If getreg(_ProductName, "regposwiprint") = "1" Then
                RadioGroup1.SelectedIndex = 1

            End If

            If getreg(_ProductName, "regposwiprint") = "2" Then
                RadioGroup1.SelectedIndex = 2

            End If


            If getreg(_ProductName, "regposwiprint") = "3" Then
                RadioGroup1.SelectedIndex = 3

            End If

            If getreg(_ProductName, "regposwiprint") = "4" Then
                RadioGroup1.SelectedIndex = 4

            End If
            If getreg(_ProductName, "regposwiprint") = "5" Then
                RadioGroup1.SelectedIndex = 5

            End If

            ' Hides several rate, discount and total columns and renames the visible ones, so the
            ' grid shows Qty, Total and MRP captions.
            colQuantity.Visible = False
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
            colTotalAmt_.Visible = False
            colGSTDiscount.Visible = False
            AddHandler GridControl1.Leave, AddressOf aam
            ' Fill_SaleAmt runs before Timer1 starts, so the first timer tick happens after the
            ' initial fill.
            Fill_SaleAmt()
            Timer1.Start()


        Catch ex As Exception
            ' Any failure during load is appended to log.txt with the exception message and the
            ' end of its stack trace, and the control still opens.
            Dim str As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            IO.File.AppendAllText(str, Environment.NewLine & "POS Load Event " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

#End Region

#Region "Grid Events"

    ''' <summary>
    ''' Runs LeaveOrEditvalueEvent before the focused row changes, then refits the columns to their
    ''' new contents and commits the row being left.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow

        LeaveOrEditvalueEvent()
        Me.GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub


    ''' <summary>
    ''' Follows the same order as the GridView1 row handler, but runs when the focused column
    ''' changes, so a commit happens after each cell move.
    ''' </summary>
    Private Sub GridView5_FocusedColumnChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView5.FocusedColumnChanged
        LeaveOrEditvalueEvent()


        Me.GridView5.BestFitColumns()

        GridView5.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Reapplies formats whenever the row count changes, because columns can change when new data
    ''' is bound. DateTime columns show a long date with the weekday name. Double columns show two
    ''' decimals, so 1234.5 appears as 1,234.50 with the current culture's separators, and get a
    ''' summed footer in the same format.
    ''' </summary>
    Private Sub GridView5_RowCountChanged(sender As System.Object, e As System.EventArgs) Handles GridView5.RowCountChanged
        For Each col As GridColumn In GridView5.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"

            End If

            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = FormatType.Numeric

                col.DisplayFormat.FormatString = "{0:n2}"

                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = "{0:n2}"
            End If

        Next

    End Sub

#End Region

End Class
