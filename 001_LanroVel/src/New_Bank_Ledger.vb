Imports DevExpress.XtraEditors.Controls
Public Class New_Bank_Ledger

    ''' <summary>
    ''' Holds "adjust" when the constructor was given that mode and stays Nothing otherwise; Load
    ''' and the OK button branch on it.
    ''' </summary>
    Dim identy As String
    ''' <summary>
    ''' The bank id for an adjustment. It is set only in adjust mode and is used to find the bank's
    ''' latest ledger row.
    ''' </summary>
    Dim id As Integer

    Private Sub New_Bank_Ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the opening path adds a Bank_Balance row. An adjustment just focuses the amount,
        ' because the constructor already chose the bank.
        If identy = "adjust" Then
            SpinEdit1.Focus()
        Else
            Me.BankBalanceBindingSource.AddNew()
            BankLookUpEdit.Focus()
        End If
    End Sub

    Public Sub Linq_Management()
        Dim db = New DataClasses1DataContext()

        ' The newest row for this bank and company carries the running closing balance.
        Dim b = (From i In db.Bank_Balance_Ledgers
                 Where i.identy = id And
                       i.Company_Code = _CompanyCode
                 Order By i.id Descending
                 Select i).FirstOrDefault()
        ' A bank with no ledger row yet gets no adjustment: the method returns without saving or
        ' closing, and shows no message.
        If b Is Nothing Then
            Exit Sub
        End If
        Dim Ledger1 = New Bank_Balance_Ledger
        With Ledger1
            .Date = Now
            .Type = "Adjust"
            .Doc_No = "Not Available"
            .Company_Code = _CompanyCode
            .identy = id
            ' Index 0 is CR (deposit), 1 is DR (withdrawal).
            If ComboBoxEdit1.SelectedIndex = 0 Then
                .Credit = Val(SpinEdit1.EditValue)
            Else
                .Debit = Val(SpinEdit1.EditValue)
            End If
            ' The amount is added to or taken from the latest closing balance. For example, 1000
            ' with CR 200 gives 1200, and with DR 200 gives 800.
            .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(b.Closing_Balance + SpinEdit1.Text), Val(b.Closing_Balance + -SpinEdit1.Text))
        End With
        db.Bank_Balance_Ledgers.InsertOnSubmit(Ledger1)
        db.SubmitChanges()
        Me.Close()

    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If identy = "adjust" Then
            ' A zero amount is refused in adjust mode, so no empty adjustment row is written.
            If SpinEdit1.Text <> 0 Then
                Linq_Management()
            Else
                Msg("Please Enter Balance")
                SpinEdit1.Focus()
            End If
        Else
            If BankLookUpEdit.Text <> "" Then

                ' The Bank_Balance row is saved first; if that fails, the method exits before any
                ' ledger row is written.
                Try
                    SetCurrentRowValueViaBinding(BankBalanceBindingSource, "Company Code", _CompanyCode)
                    Me.Validate()
                    Me.BankBalanceBindingSource.EndEdit()
                    Me.Bank_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Bank_Balance)

                Catch ex As Exception
                    ErrorMessage(ex)
                    Exit Sub
                End Try

                Dim db = New DataClasses1DataContext
                Dim Ledger1 = New Bank_Balance_Ledger
                With Ledger1
                    .Date = Now
                    .Type = "Opening"
                    .note = "Opening with " + SpinEdit1.Text.ToString + IIf(ComboBoxEdit1.SelectedIndex = 0, " Credit", " Debit")
                    .Doc_No = "Not Available"
                    .Company_Code = _CompanyCode
                    .identy = Val(BankLookUpEdit.EditValue)
                    If ComboBoxEdit1.SelectedIndex = 0 Then
                        .Credit = Val(SpinEdit1.EditValue)
                    Else
                        .Debit = Val(SpinEdit1.EditValue)
                    End If
                    ' The opening entry starts the bank's running total: CR 500 gives 500 and DR
                    ' 500 gives -500. Later adjustments build on this newest row.
                    .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(SpinEdit1.Text), Val(-SpinEdit1.Text))
                End With
                db.Bank_Balance_Ledgers.InsertOnSubmit(Ledger1)
                db.SubmitChanges()
                Me.Close()
            Else
                Msg("Please Select Bank Name")
                BankLookUpEdit.Focus()
            End If
        End If

    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        ' A zero amount has no direction, so the combo is locked and reset to CR.
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0
        Else
            ComboBoxEdit1.Enabled = True
        End If
    End Sub

    Public Sub New(modeness As String, idddd As Integer)
        InitializeComponent()
        ' Banks for the current company are loaded before the mode setup, so the lookup holds that
        ' bank when its value is set to id.
        BanksTableAdapter.Fill(DrateNex_OfficeDataSet.Banks, _CompanyCode)
        If modeness = "adjust" Then
            Me.Text = "Adjust Bank Balance"
            ' The bank chooser is hidden in adjust mode, so the form is shortened by 25 pixels and
            ' the button moved up by the same amount.
            Me.Height = Me.Height - 25
            SimpleButton1.Top = SimpleButton1.Top - 25
            ItemForBank.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem1.Text = "Amount"
            identy = "adjust"
            id = idddd
            BankLookUpEdit.EditValue = id
        End If
    End Sub
End Class
