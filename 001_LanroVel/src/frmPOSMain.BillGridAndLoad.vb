' Calculates the values and taxes of the focused bill line, refreshes the footer totals, maps F1
' to F12 to screen actions, and restores the screen's saved options when it loads. The instance
' versions of LeaveOrEditvalueEvent and rr pass this control's grid, columns, labels and Tag to
' the shared versions. The shared calculation calls the footer refresh it was given as its last
' step. Grid events recalculate the line, fit the columns and commit the row. The load handler
' applies settings from getreg and lays out the columns, then fills sale amounts, gets the KOT
' number and starts the timer.
Imports System.Data.OleDb
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports System.Drawing.Printing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Enter Key Press Event"

    Public Sub LeaveOrEditvalueEvent()
        LeaveOrEditvalueEvent(GridView5, colTotalDiscount, GridColumn3, colQuantity, GridColumn2, colTaxableValues, colwithoutGSTTotal, colWithoutGSTRate_New, colWithoutGSTDiscount, stablerate, colIGST, colCGST, colSGST, colCESS, colB2cTaxable, colCompanyCode, colSGSTAmt_, colCGSTAmt_, colIGSTAmt_, colCESSAmt_, colTotalAmt_, colGSTDiscount, Me.Tag, AddressOf rr)
    End Sub
    ''' <summary>
    ''' The line calculation of a bill grid, shared by the POS and captain screens: each passes its
    ''' own grid, columns, state tag and footer refresh.
    ''' </summary>
    Friend Shared Sub LeaveOrEditvalueEvent(GridView5 As GridView, colTotalDiscount As GridColumn, GridColumn3 As GridColumn, colQuantity As GridColumn, GridColumn2 As GridColumn, colTaxableValues As GridColumn, colwithoutGSTTotal As GridColumn, colWithoutGSTRate_New As GridColumn, colWithoutGSTDiscount As GridColumn, stablerate As GridColumn, colIGST As GridColumn, colCGST As GridColumn, colSGST As GridColumn, colCESS As GridColumn, colB2cTaxable As GridColumn, colCompanyCode As GridColumn, colSGSTAmt_ As GridColumn, colCGSTAmt_ As GridColumn, colIGSTAmt_ As GridColumn, colCESSAmt_ As GridColumn, colTotalAmt_ As GridColumn, colGSTDiscount As GridColumn, Tag As Object, rr As Action)
        ' Total discount is the per-unit amount in GridColumn3 times quantity, and it must be set
        ' first because the three lines below read it back. For example, 5 × 2 gives 10.
        SetRowValue(GridView5, colTotalDiscount, GetRowValue(GridView5, GridColumn3) * GetRowValue(GridView5, colQuantity))
        Dim SRate = GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)
        Dim oldTaxableValue = GetRowValue(GridView5, colTaxableValues)

        ' The total at MRP is the MRP times quantity, less the discount. For example, 100 × 2 − 10
        ' gives 190.
        SetRowValue(GridView5, colwithoutGSTTotal, (GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount))
        SetRowValue(GridView5, stablerate, GetRowValue(GridView5, colWithoutGSTRate_New))
        ' The taxable value is the GridColumn2 rate times quantity, less the discount. For
        ' example, 80 × 2 − 10 gives 150.
        SetRowValue(GridView5, colTaxableValues, (GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount))
        ' The taxable value was just set on the line above, so this always comes out equal to the
        ' total discount, which is 10 in the example.
        SetRowValue(GridView5, colWithoutGSTDiscount, (GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTaxableValues))


        ' The combined tax rate is the sum of all four percentages. It is used to take tax out of
        ' an amount that includes tax.
        Dim TotalTaxPercent = GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS)
        ' Takes tax out of the MRP total. For example, 190 / (1 + 18/100) gives about 161.02.
        SetRowValue(GridView5, colB2cTaxable, ((GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount)) / (1 + (TotalTaxPercent / 100)))

        SetRowValue(GridView5, colCompanyCode, _CompanyCode)
        ' A Tag that matches the company's state splits tax into SGST and CGST, and any other Tag
        ' charges IGST. The unused amounts are set to zero so that stale values from an earlier
        ' pass never stay in the row. For example, a taxable value of 150 at 9% SGST and 9% CGST
        ' gives 13.5 each.
        If Tag = _CompanyState Then
            SetRowValue(GridView5, colSGSTAmt_, (GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colSGST) / 100))
            SetRowValue(GridView5, colCGSTAmt_, (GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCGST) / 100))
            SetRowValue(GridView5, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView5, colIGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colIGST) / 100)
            SetRowValue(GridView5, colSGSTAmt_, 0)
            SetRowValue(GridView5, colCGSTAmt_, 0)
        End If

        ' CESS is charged on the taxable value whichever state branch was taken.
        SetRowValue(GridView5, colCESSAmt_, (GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCESS) / 100))

        Dim NetValue = Val(GetRowValue(GridView5, colTaxableValues)) - Val(GetRowValue(GridView5, colTotalDiscount))
        Dim RoundedNetValue As Integer = NetValue
        ' These four tax amounts are the ones just written above, so the sum matches the branch
        ' taken. In the example it is 27 with no CESS.
        Dim TotalTaxAmt = Convert.ToDouble(GetRowValue(GridView5, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colCESSAmt_))

        ' The line total is the taxable value plus tax. For example, 150 + 27 gives 177.
        SetRowValue(GridView5, colTotalAmt_, Convert.ToDouble(GetRowValue(GridView5, colTaxableValues)) + TotalTaxAmt)


        ' This is the same figure as the B2C taxable value above, recomputed from the raw cell
        ' values of the focused row.
        Dim Rate = ((GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) * GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New)) - GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colTotalDiscount)) / (1 + (((GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS))) / 100))

        Dim SRate1 = GetRowValue(GridView5, GridColumn2)
        ' The GST discount is the GridColumn2 amount less the value with tax taken out of the MRP
        ' total. For example, 160 − 161.02 gives −1.02, so a negative result is possible.
        Dim Value = (SRate1 * GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)) - Rate
        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colGSTDiscount, Value)

        ' The footer refresh runs last so that the labels show the values just written to the row.
        rr()

    End Sub
    Public Sub rr()
        rr(lblQty, LabelControl6, LabelControl8, LabelControl1, colQuantity, colTotalDiscount, colTotalAmt_, colIGSTAmt_, colSGSTAmt_, colCGSTAmt_, colCESSAmt_)
    End Sub
    ''' <summary>
    ''' The footer totals of a bill grid (quantity, discount, total, tax), shared by the POS and
    ''' captain screens.
    ''' </summary>
    Friend Shared Sub rr(lblQty As Control, LabelControl6 As Control, LabelControl8 As Control, LabelControl1 As Control, colQuantity As GridColumn, colTotalDiscount As GridColumn, colTotalAmt_ As GridColumn, colIGSTAmt_ As GridColumn, colSGSTAmt_ As GridColumn, colCGSTAmt_ As GridColumn, colCESSAmt_ As GridColumn)
        ' Each label first takes the raw total as text. The checks below then clean it up or
        ' format it.
        lblQty.Text = GetTotal(colQuantity).ToString
        LabelControl6.Text = GetTotal(colTotalDiscount).ToString
        LabelControl8.Text = GetTotal(colTotalAmt_).ToString
        LabelControl1.Text = (GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)).ToString
        ' A total that is not a number prints as "NaN", and the check for "N" resets that label to
        ' "0". The quantity label is never put through the n2 format.
        If lblQty.Text.Contains("N") Then
            lblQty.Text = "0"
        End If
        If LabelControl6.Text.Contains("N") Then
            LabelControl6.Text = "0"
        Else
            ' The label text is converted back to a Double so it can be shown with two decimals
            ' and group separators.
            Dim Amount As Double = LabelControl6.Text
            LabelControl6.Text = Amount.ToString("n2")
        End If
        If LabelControl8.Text.Contains("N") Then
            LabelControl8.Text = "0"
        Else
            Dim Amount As Double = LabelControl8.Text
            LabelControl8.Text = Amount.ToString("n2")
        End If

        If LabelControl1.Text.Contains("N") Then
            LabelControl1.Text = "0"
        Else
            Dim Amount As Double = LabelControl1.Text
            LabelControl1.Text = Amount.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Each function key calls its button or menu handler with no sender or arguments. The key is
    ''' then always passed on to the base class, and its result is returned unchanged.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If (keyData = Keys.F1) Then

            SimpleButton2_Click(Nothing, Nothing)


        ElseIf (keyData = Keys.F2) Then

            ' F2 only moves the focus and runs no action.
            TextEdit2.Focus()

        ElseIf (keyData = Keys.F3) Then

            SimpleButton3_Click(Nothing, Nothing)

        ElseIf (keyData = Keys.F4) Then

            BarButtonItem2_ItemClick(Nothing, Nothing)

        ElseIf (keyData = Keys.F5) Then

            BarButtonItem1_ItemClick(Nothing, Nothing)

        ElseIf (keyData = Keys.F6) Then

            BarButtonItem3_ItemClick(Nothing, Nothing)

        ElseIf (keyData = Keys.F7) Then

            BarButtonItem4_ItemClick(Nothing, Nothing)

        ElseIf (keyData = Keys.F8) Then

            SimpleButton11_Click_1(Nothing, Nothing)

        ElseIf (keyData = Keys.F9) Then

            SimpleButton20_Click(Nothing, Nothing)

        ElseIf (keyData = Keys.F10) Then

            SimpleButton5_Click_1(Nothing, Nothing)

        ElseIf (keyData = Keys.F11) Then

            SimpleButton4_Click(Nothing, Nothing)

        ElseIf (keyData = Keys.F12) Then

            SimpleButton9_Click(Nothing, Nothing)

        End If

        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

    Protected Overridable Sub OnEnterKeyPressed()
        ' Subscribers to EnterKeyPressed receive this control as the sender.
        RaiseEvent EnterKeyPressed(Me, New EventArgs)

    End Sub

#End Region
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DockPanel2.Width = 650

            ' The bonus skins are registered before the default look is set, so that the skin name
            ' can be found.
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.Skins.SkinManager.EnableFormSkins()
            UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
            ' Each saved option counts as on only when it is stored as "1". Any other value,
            ' including a missing one, clears the checkbox.
            If getreg(_ProductName, "regposDuplicatePrint") = "1" Then
                ChkDuplicatePrint.Checked = True
            Else
                ChkDuplicatePrint.Checked = False
            End If
            If getreg(_ProductName, "regposDirectPrint") = "1" Then
                ChkDirectPrint.Checked = True
            Else
                ChkDirectPrint.Checked = False
            End If
            If getreg(_ProductName, "regposPayOption") = "1" Then
                ChkPayOption.Checked = True
            Else
                ChkPayOption.Checked = False
            End If
            If getreg(_ProductName, "regposNoPrint") = "1" Then
                ChkNoPrint.Checked = True
            Else
                ChkNoPrint.Checked = False
            End If
            If getreg(_ProductName, "regposQuickCust") = "1" Then
                ChkQuickCust.Checked = True
            Else
                ChkQuickCust.Checked = False
            End If

            If getreg(_ProductName, "regposKotPrint") = "1" Then
                ChkKotPrint.Checked = True
            Else
                ChkKotPrint.Checked = False
            End If
            ' Stored print-mode values "0" to "6" select the radio item with the same index. Any
            ' other value leaves the current selection in place.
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
            If getreg(_ProductName, "regposwiprint") = "6" Then
                RadioGroup1.SelectedIndex = 6
            End If

            ' Sets the column layout. The quantity column is hidden and colposweight is shown as
            ' "Qty". The rate, discount, total-amount and GST-discount helper columns are hidden.
            ' Only the MRP and total columns keep visible captions.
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

            AddHandler GridControl1.Leave, AddressOf GridControl1_Leave

            ' Sale amounts and the KOT number are loaded only after the settings and layout above
            ' have been applied. The timer is started last.
            Fill_SaleAmt()
            Get_KotNo()
            Timer1.Start()

        Catch ex As Exception

            ' A failure anywhere in loading is logged instead of raised. The log gets the message
            ' and the part of the stack trace that starts at its last "c".
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Load Event " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub



    ''' <summary>
    ''' The line is recalculated before the grid leaves the row, and then the row is committed. The
    ''' recalculation itself works on GridView5.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    ''' <summary>
    ''' Moving between cells recalculates the line, so totals follow each edit without leaving the
    ''' row.
    ''' </summary>
    Private Sub GridView5_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView5.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView5.BestFitColumns()
        GridView5.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Every change in row count runs this again over all columns. DateTime columns get a long date
    ''' format. Double columns get two decimals and a sum summary.
    ''' </summary>
    Private Sub GridView5_RowCountChanged(sender As Object, e As EventArgs) Handles GridView5.RowCountChanged

        For Each col As GridColumn In GridView5.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = "{0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = "{0:n2}"
            End If
        Next

    End Sub
End Class
