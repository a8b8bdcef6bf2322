' Creates, edits or deletes one receipt row, and posts a matching entry to the business balance
' ledger and, when a bank is chosen, to the bank balance ledger. The constructor loads the typed
' dataset tables for the chosen Mode; a deletion is saved at once, and every other save goes
' through SimpleButton1_Click, which Ctrl+S also reaches. That handler numbers new receipts and
' calls BusinessLedger and then BankLedger, which append rows through LINQ to SQL. Only after
' those two calls does it write the Company counter and the Receipt table through the table
' adapters. These steps share the mode in gmode, the amount kept in OldValue, and the digits
' gathered in numbers with the zero mask in s.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.IO
Imports System.Text
Imports System.Data.Linq.SqlClient

Public Class New_Receipt
    Dim characters As New StringBuilder
    ''' <summary>
    ''' Digits of the newest stored receipt number. Only the NewRow branch of SimpleButton1_Click
    ''' fills it. The ledger methods take an empty value to mean "use the bound Receipt Number" and
    ''' otherwise rebuild the code from these digits.
    ''' </summary>
    Dim numbers As New StringBuilder
    ''' <summary>
    ''' Zero format mask that the save handler builds, e.g. 00000 when _InvoiceLength is 5. The
    ''' ledger methods reuse it for Doc_No.
    ''' </summary>
    Dim s As New StringBuilder
    ''' <summary>
    ''' Mode passed to the constructor. It picks which ledger branch runs and whether validation is
    ''' skipped on save.
    ''' </summary>
    Dim gmode As Mode
    ''' <summary>
    ''' Receipt amount as loaded before editing. EditRow ledger rows post only the difference from
    ''' it.
    ''' </summary>
    Dim OldValue As Double = 0

    Sub New(ByVal Mode As Mode)
        ' Set first so that the save call made from the DeleteRow branch sees the delete mode.
        gmode = Mode
        InitializeComponent()

        Select Case Mode
            Case Mode.EditRow
                LayoutControlItem4.Enabled = False
                LayoutControlItem3.Enabled = False
                LayoutControlItem1.Enabled = False
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' FillBy with EditRecordID loads only the receipt being edited, so it becomes the
                ' binding source's current row.
                Me.ReceiptTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Receipt, EditRecordID)
                ' Captured before the user changes anything. The ledger methods compare the new
                ' amount against it.
                OldValue = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Amount")

            ' ChangeAttenstion and Adjust load nothing here.
            Case Mode.ChangeAttenstion

            Case Mode.Adjust

            Case Mode.DeleteRow
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                Me.ReceiptTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Receipt, EditRecordID)
                OldValue = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Amount")
                ' The save handler runs straight from the constructor. It skips validation for
                ' this mode, posts reversing ledger debits, removes the row and closes the form,
                ' all before the constructor returns.
                SimpleButton1_Click(Nothing, Nothing)

            Case Mode.NewRow
                ' Only NewRow loads the Company row, because GETCODE and the save handler read and
                ' advance its New Receipt Last counter.
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' AddNew makes the new receipt the current row, so the setters below write into
                ' it.
                ReceiptBindingSource.AddNew()
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Date]", Now)
                ' Provisional number. SimpleButton1_Click replaces it if the company already has a
                ' stored receipt.
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number", GETCODE)

        End Select

    End Sub


    ''' <summary>
    ''' Builds the next receipt code from the Company row's New Receipt Last counter and advances
    ''' that counter in memory. The counter reaches the database only when SimpleButton1_Click
    ''' updates the Company table. Example: prefix RC, _InvoiceLength 5 and a stored counter of 41
    ''' give RC00042 and leave the counter at 42.
    ''' </summary>
    Function GETCODE()
        Dim Code As String
        Dim zeroString As New System.Text.StringBuilder
        For i As Integer = 1 To _InvoiceLength
            zeroString.Append("0")
        Next
        ' Val gives 0 for text that does not start with a number, so the code then ends in 1.
        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", lastNumber + 1)
        ' The zeros act as a custom numeric format that pads on the left to _InvoiceLength digits.
        ' A number with more digits is printed in full.
        Code = _NewReceiptPrefix & String.Format("{0:" & zeroString.ToString & "}", lastNumber + 1)
        Return Code
    End Function
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            LayoutControlItem3.Enabled = True
        Else
            LayoutControlItem3.Enabled = False
        End If
    End Sub
    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Top, "If this amount comes in bank directly," & vbNewLine & "then select bank also")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' DeleteRow bypasses DxValidationProvider1, so a deletion saves even when the loaded row
        ' fails the form's rules.
        If DxValidationProvider1.Validate = True Or gmode = Mode.DeleteRow Then
            GlobalModule.WaitStart()
            If gmode = Mode.NewRow Then
                Dim DB As New DataClasses1DataContext
                ' Newest receipt of this company by id. When one exists, its number rather than
                ' the Company counter decides the saved number.
                Dim itm As tblReceipt = (From i In DB.tblReceipts
                                         Where i.CompanyCode = _CompanyCode
                                         Select i
                                         Order By i.id Descending).FirstOrDefault
                Dim k As Integer
                ' The ledger methods later reuse s as the format mask.
                For k = 1 To _InvoiceLength
                    s.Append("0")
                Next k
                ' With no earlier receipt, the GETCODE number from the constructor stays and
                ' numbers stays empty.
                If Not itm Is Nothing Then
                    Dim prevCode As String
                    prevCode = itm.ReceiptNumber
                    ' Every digit goes to numbers, every letter to characters, and anything else
                    ' is dropped. Digits anywhere in the code count, so RC0041 gives 0041.
                    For Each c As Char In prevCode
                        If Char.IsNumber(c) Then
                            numbers.Append(c)
                        ElseIf Char.IsLetter(c) Then
                            characters.Append(c)
                        End If
                    Next
                    ' With late binding, String + 1 is numeric addition, so 0041 becomes 42. The
                    ' counter and the new code both take that value.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", numbers.ToString + 1)

                    ' Overrides the GETCODE number. With mask 00000 the example becomes the prefix
                    ' followed by 00042.
                    SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Receipt Number]", _NewReceiptPrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1))

                End If


            End If
            ' Each ledger method submits through its own DataContext. Both rows are committed
            ' before the receipt table is updated below.
            BusinessLedger()
            BankLedger()
            ' These stamps are written in every mode, including on a row about to be removed.
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(ReceiptBindingSource, "User_ID", _UserName)
            ' Saves the counter advanced by GETCODE or by the previous-receipt branch. Failures
            ' here are ignored, and the table is then reloaded from the database.
            Try
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                DrateNex_OfficeDataSet.Company.AcceptChanges()
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Catch ex As Exception

            End Try

            If gmode = Mode.DeleteRow Then
                ' Marks the row deleted, so the adapter's Update below issues the delete.
                ReceiptBindingSource.RemoveCurrent()
            End If
            Try
                Me.Validate()
                Me.ReceiptBindingSource.EndEdit()
                ' Receipt errors are shown to the user, but the form still closes.
                Me.ReceiptTableAdapter.Update(Me.DrateNex_OfficeDataSet.Receipt)
            Catch ex As Exception
                ErrorMessage(ex)
            End Try

            Me.Close()


        End If
    End Sub
    ''' <summary>
    ''' Appends one bank ledger row whose amount and direction depend on gmode, building on the
    ''' bank's latest Closing_Balance. Nothing is written when LookUpEdit2 is DBNull or the bank has
    ''' no earlier ledger row.
    ''' </summary>
    Public Sub BankLedger()

        If IsDBNull(LookUpEdit2.EditValue) = True Then

            Exit Sub
        End If
        Dim DB As New DataClasses1DataContext
        Dim itm As Bank_Balance_Ledger
        ' Latest row for this bank and company by id. Its Closing_Balance is the running balance
        ' the new row builds on.
        itm = (From i In DB.Bank_Balance_Ledgers
               Where i.identy = Val(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode
               Order By i.id Descending
               Select i).FirstOrDefault
        If itm Is Nothing Then
            Exit Sub
        End If
        Dim ledger As New Bank_Balance_Ledger
        If gmode = Mode.NewRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment"
                .note = AmountSpinEdit.Text.ToString + " Rupees credit added"
                ' numbers is filled only when a new receipt found an earlier one. Otherwise the
                ' code already bound to the receipt is used.
                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewReceiptPrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .identy = Val(LookUpEdit2.EditValue)
                .Credit = Val(AmountSpinEdit.EditValue)
                ' Example: a closing balance of 1000 and an amount of 250 give a new closing
                ' balance of 1250.
                .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + Val(AmountSpinEdit.EditValue)
            End With
        End If

        If gmode = Mode.EditRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment Adjust"

                ' Only the change is posted. Old 500 and new 300 give a debit of 200 and take a
                ' closing balance of 1000 down to 800. An unchanged amount falls to the else
                ' branch and posts a debit of 0.
                If OldValue < Val(AmountSpinEdit.EditValue) Then

                    Dim Credt = Val(AmountSpinEdit.EditValue) - OldValue
                    .Credit = Credt
                    .note = Credt.ToString + " Adjust credit by Edit"
                    .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + Credt
                Else
                    Dim debt As Double = OldValue - Val(AmountSpinEdit.EditValue)
                    .Debit = debt

                    .note = debt.ToString + " Adjust debit by Edit"
                    .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + (-debt)
                End If
                ' In EditRow numbers is empty, because only the NewRow branch of the save handler
                ' fills it, so the bound receipt number is used.
                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .identy = Val(LookUpEdit2.EditValue)

            End With
        End If
        If gmode = Mode.DeleteRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment Return Adjust"
                ' Deletion reverses the whole receipt amount as a debit. A closing balance of 1000
                ' and an amount of 250 leave 750.
                .Debit = Val(AmountSpinEdit.EditValue)
                .note = AmountSpinEdit.EditValue.ToString + " Adjust debit by Edit"
                .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + (-Val(AmountSpinEdit.EditValue))
                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .identy = Val(LookUpEdit2.EditValue)
            End With
        End If
        ' Committed at once, separately from the later receipt table update.
        DB.Bank_Balance_Ledgers.InsertOnSubmit(ledger)
        DB.SubmitChanges()
    End Sub
    ''' <summary>
    ''' Same as BankLedger, but for the business in LookUpEdit1 and writing to
    ''' Business_Balance_Ledgers with the same amounts, notes and Doc_No rules. There is no null
    ''' check on the selection. It returns without writing when the business has no earlier ledger
    ''' row.
    ''' </summary>
    Private Sub BusinessLedger()
        Dim DB As New DataClasses1DataContext
        Dim itm As Business_Balance_Ledger
        itm = (From i In DB.Business_Balance_Ledgers
               Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
               Order By i.id Descending
               Select i).FirstOrDefault
        If itm Is Nothing Then
            Exit Sub
        End If
        Dim ledger As New Business_Balance_Ledger
        If gmode = Mode.NewRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment"
                .Note = AmountSpinEdit.Text.ToString + " Rupees credit added"
                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewReceiptPrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .Identy = Val(LookUpEdit1.EditValue)
                .Credit = Val(AmountSpinEdit.EditValue)
                .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + Val(AmountSpinEdit.EditValue)
            End With
        End If

        If gmode = Mode.EditRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment Adjust"

                ' Same difference rule as BankLedger: only the change from OldValue is posted, as
                ' a credit or a debit.
                If OldValue < Val(AmountSpinEdit.EditValue) Then

                    Dim Credt = Val(AmountSpinEdit.EditValue) - OldValue
                    .Credit = Credt
                    .Note = Credt.ToString + " Adjust credit by Edit"
                    .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + Credt
                Else
                    Dim debt As Double = OldValue - Val(AmountSpinEdit.EditValue)
                    .Debit = debt

                    .Note = debt.ToString + " Adjust debit by Edit"
                    .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + (-debt)
                End If
                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .Identy = Val(LookUpEdit1.EditValue)

            End With
        End If

        If gmode = Mode.DeleteRow Then
            With ledger
                .Date = DateDateEdit.DateTime
                .Type = "Payment Return Adjust"
                .Debit = Val(AmountSpinEdit.EditValue)
                .Note = AmountSpinEdit.EditValue.ToString + " Adjust debit by Edit"
                ' Example: a closing balance of 1000 and an amount of 250 leave 750.
                .Closing_Balance = Convert.ToDouble(itm.Closing_Balance) + (-Val(AmountSpinEdit.EditValue))

                If numbers.ToString = "" Then
                    .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                Else
                    .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", numbers.ToString + 1)
                End If

                .Company_Code = _CompanyCode
                .Identy = Val(LookUpEdit1.EditValue)
            End With

        End If

        ' Committed through its own DataContext before BankLedger runs.
        DB.Business_Balance_Ledgers.InsertOnSubmit(ledger)
        DB.SubmitChanges()

    End Sub


    Private Sub New_Receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Shows the selected business's latest Closing_Balance in LblPayment. It shows 0.00 when the
    ''' business has no ledger row or any step throws.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            ' A zero value leaves the label unchanged.
            If LookUpEdit1.EditValue <> 0 Then
                Dim DB As New DataClasses1DataContext
                Dim itm As Business_Balance_Ledger
                itm = (From i In DB.Business_Balance_Ledgers
                       Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
                       Order By i.id Descending
                       Select i).FirstOrDefault
                If itm Is Nothing Then
                    LblPayment.Text = "0.00"
                    Exit Sub
                Else
                    LblPayment.Text = Convert.ToDouble(itm.Closing_Balance)

                End If

            End If
        Catch ex As Exception
            LblPayment.Text = "0.00"
        End Try


    End Sub

    Private Sub New_Receipt_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+S runs the same save as the button, and Ctrl+X closes the form.
            If e.Control = True Then
                If e.KeyCode = Keys.S Then
                    SimpleButton1_Click(Nothing, Nothing)
                End If
            End If

            If e.Control = True Then
                If e.KeyCode = Keys.X Then
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the application folder, with the
            ' exception text and the tail of its stack trace from the last "c".
            Dim path As String
            path = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine & "Receipt" & " MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

End Class
