' Enters a point-of-sale receipt against a business and writes what it does to the ledgers.
' Opening the form in NewRow mode loads the company, bank and business tables, adds a receipt row
' dated now and numbers it from the company's receipt counter. Saving posts a business ledger row,
' posts a bank ledger row when a bank is chosen, and posts a staff cash row when the payment type
' is Cash. It then stores the company counter and the receipt row, prints the receipt by its
' number and closes. The mode passed to the constructor is kept in gmode, and it decides whether
' saving may pass without validation and whether ledger rows get their values.
Imports System.IO
Imports System.Text

Public Class PosReceipt
    Dim gmode As Mode
    Public Sub New(ByVal Mode As Mode)
        gmode = Mode

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Select Case Mode
            Case Mode.NewRow
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' The new row must exist before the date and number are set, because both values
                ' go to the current row of ReceiptBindingSource.
                ReceiptBindingSource.AddNew()
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Date]", Now)
                ' GETCODE also advances the counter in the company row loaded just above.
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number", GETCODE())
        End Select
    End Sub
    ''' <summary>
    ''' Builds the next receipt number. It reads the company row's New Receipt Last, adds one,
    ''' writes the result back to that row, and formats it after _NewReceiptPrefix, padded to
    ''' _InvoiceLength zero digits. With a length of 4 and a last value of 41, the result is the
    ''' prefix followed by 0042. A blank last value reads as 0 through Val, which gives 0001. The
    ''' new counter stays only in the dataset until the save handler updates the Company table.
    ''' </summary>
    Function GETCODE()
        Dim returncode As String
        Dim zeroString As New StringBuilder
        For i As Integer = 1 To _InvoiceLength
            zeroString.Append("0")
        Next

        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", lastNumber + 1)
        returncode = _NewReceiptPrefix + String.Format("{0:" & zeroString.ToString & "}", lastNumber + 1)
        Return returncode
    End Function
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked Then
            LayoutControlItem3.Enabled = True
        Else
            LayoutControlItem3.Enabled = False
        End If
    End Sub
    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "If this amount comes in bank directly," & vbCrLf & "then select bank also")
    End Sub

    ''' <summary>
    ''' Records the cash taken in the staff cash book. The new row's closing amount is the user's
    ''' latest closing amount minus this receipt's amount, so a user at 5000 who takes 1200 gets
    ''' 3800, marked DR. Sr_No continues from the company's latest row across all users and starts
    ''' at 1. Any failure, including no earlier row for the user, is only appended to
    ''' Setting\log.txt, and the save goes on.
    ''' </summary>
    Private Sub Save_StaffMaster()

        Try
            Dim db As New DataClasses1DataContext()
            Dim data As Tbl_StaffMaster
            data = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
            ' The counter name comes from the first line of BillingCounter.txt in the startup
            ' folder, with \bin\x86\Release stripped from the path. When the file is missing, the
            ' name stays empty.
            Dim strPath As String = Application.StartupPath
            strPath = strPath.Replace("\bin\x86\Release", "")
            Dim BillingCounterPath As String = strPath + "\BillingCounter.txt"
            Dim str As String = ""
            If File.Exists(strPath + "\BillingCounter.txt") = True Then
                Using objReader As TextReader = New StreamReader(BillingCounterPath)
                    str = objReader.ReadLine()
                End Using
            End If
            Dim DataLast As Tbl_StaffMaster
            DataLast = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
            Dim NewData As New Tbl_StaffMaster
            With NewData
                .Sr_No = If(DataLast IsNot Nothing, DataLast.Sr_No + 1, 1)
                .P_Date = Date.Now
                .Billing_Counter = str
                .UserName = _UserName
                .Type = "Cash Receipt"
                .Amount = Convert.ToDouble(AmountSpinEdit.Text)
                .Cr_Dr = "DR"
                .Closing_Amount = Convert.ToDouble(data.Closing_Amount) - Convert.ToDouble(AmountSpinEdit.Text)
                .Remark = AmountSpinEdit.Text + "Cash Receipt"
                .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                .Company_Code = _CompanyCode
            End With
            db.Tbl_StaffMasters.InsertOnSubmit(NewData)
            db.SubmitChanges()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "POS Staff Manage Submit" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Prints the receipt report for the given receipt number without the print status dialog, then
    ''' offers a preview. Print failures are caught and logged on their own, so the preview question
    ''' still appears. Other failures are logged under a separate label. The wait indicator is
    ''' stopped before printing, so it is not shown during the prompt.
    ''' </summary>
    Function Reporting(ByVal id As String)

        Try
            WaitStart()
            Dim report As Object = New XtraReport1(id)
            Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
            WaitStop()
            Try
                tool.PrintingSystem.ShowPrintStatusDialog = False
                report.CreateDocument(False)
                tool.Print()
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Reprot Print" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
            If Question("Do you want to show printed report") Then
                tool.ShowPreviewDialog()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Reprot" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Or does not short-circuit, so the validation provider runs even in DeleteRow mode, where
        ' its result is ignored.
        If DxValidationProvider1.Validate = True Or gmode = Mode.DeleteRow Then
            WaitStart()
            ' Ledger rows are posted before the receipt row is saved, each through its own data
            ' context, and they read the receipt number already set on the current row. An
            ' exception from them leaves the handler before anything later runs.
            BusinessLedger()
            BankLedger()
            If ImageComboBoxEdit1.Text = "Cash" Then
                Save_StaffMaster()
            End If
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "User_ID", _UserName)
            Try
                Me.Validate()
                ' Saves the advanced receipt counter first. A failure here is dropped without a
                ' message, while the receipt save below is still attempted and reports its own
                ' errors.
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Catch ex As Exception

            End Try
            Try
                Me.Validate()
                Me.ReceiptBindingSource.EndEdit()
                Me.ReceiptTableAdapter.Update(Me.DrateNex_OfficeDataSet.Receipt)
            Catch ex As Exception
                ErrorMessage(ex)
                System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", System.Environment.NewLine + "POS Receipt Button" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
            ' The number is read back after saving, so the report is looked up by the same value
            ' that was stored in the row.
            Dim DocNo = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
            Reporting(DocNo)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Adds a bank ledger row for the chosen bank. It is skipped when no bank is picked or when the
    ''' bank has no earlier ledger row for this company. In NewRow mode the row credits the amount,
    ''' and its closing balance continues from the latest one: a balance of 1000 plus 250 received
    ''' gives 1250.
    ''' </summary>
    Sub BankLedger()
        If IsDBNull(LookUpEdit2.EditValue) Then
            Exit Sub
        End If
        Dim Db As New DataClasses1DataContext()
        Dim OldData As Bank_Balance_Ledger
        OldData = (From i In Db.Bank_Balance_Ledgers Where
                   i.identy = Val(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If OldData Is Nothing Then
            Exit Sub
        End If
        Dim NewData As New Bank_Balance_Ledger
        If gmode = Mode.NewRow Then
            With NewData
                .Date = DateDateEdit.DateTime
                .Type = "Payment"
                .note = AmountSpinEdit.Text.ToString + " Rupees Credit Added"
                .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                .Company_Code = _CompanyCode
                .identy = Val(LookUpEdit2.EditValue)
                .Credit = (Val(AmountSpinEdit.EditValue))
                .Closing_Balance = Convert.ToDouble(OldData.Closing_Balance) + Val(AmountSpinEdit.EditValue)
            End With
        End If

        Db.Bank_Balance_Ledgers.InsertOnSubmit(NewData)
        Db.SubmitChanges()
    End Sub
    ''' <summary>
    ''' Does the same posting for the chosen business, without the check for an empty pick. Val of
    ''' the pick finds the business's latest row, and a business with no rows gets no new row.
    ''' </summary>
    Private Sub BusinessLedger()
        Dim Db As New DataClasses1DataContext()
        Dim OldData As Business_Balance_Ledger
        OldData = (From i In Db.Business_Balance_Ledgers Where
                   i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If OldData Is Nothing Then
            Exit Sub
        End If
        Dim NewData As New Business_Balance_Ledger
        If gmode = Mode.NewRow Then
            With NewData
                .Date = DateDateEdit.DateTime
                .Type = "Payment"
                .Note = AmountSpinEdit.Text.ToString + " Rupees credit added"
                .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                .Company_Code = _CompanyCode
                .Identy = Val(LookUpEdit1.EditValue)
                .Credit = (Val(AmountSpinEdit.EditValue))
                .Closing_Balance = Convert.ToDouble(OldData.Closing_Balance) + Val(AmountSpinEdit.EditValue)
            End With
        End If

        Db.Business_Balance_Ledgers.InsertOnSubmit(NewData)
        Db.SubmitChanges()
    End Sub
    Private Sub New_Receipt_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Dim OldValue As Double = 0.0
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            ' Shows the business's last closing balance, or 0.00 when it has no ledger rows or the
            ' business cannot be read, e.g. a cleared pick.
            If LookUpEdit1.EditValue <> 0 Then
                Dim Db As New DataClasses1DataContext()
                Dim OldData As Business_Balance_Ledger
                OldData = (From i In Db.Business_Balance_Ledgers Where
                           i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If OldData Is Nothing Then
                    LblPayment.Text = "0.00"
                    Exit Sub
                End If
                LblPayment.Text = Convert.ToDouble(OldData.Closing_Balance)
            End If
        Catch ex As Exception
            LblPayment.Text = "0.00"
        End Try

    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same save as the button, passing no sender or arguments because the handler
    ''' does not use them. Ctrl+X closes the form without saving. Errors from either key are
    ''' appended to the log instead of surfacing.
    ''' </summary>
    Private Sub PosReceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Receipt MyBase.KeyDown " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
