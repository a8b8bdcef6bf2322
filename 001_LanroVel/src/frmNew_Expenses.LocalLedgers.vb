' Posts an expense to a running-balance ledger for a bank account or a business, and refreshes the
' category lookup after categories are added. Each posting method reads the latest ledger row for
' the chosen account and company and inserts a credit row that carries its balance forward. When
' CheckEdit1 is ticked, it also inserts a debit row that cancels the credit. Both methods read the
' form's date, amount, current expense row and _CompanyCode, so these must be set before either is
' called.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Opening Balance Calculation on CashBook"
    ''' <summary>
    ''' Posts to the bank ledger of the account picked in LookUpEdit1. It writes nothing when no
    ''' account is picked or when that account has no ledger row yet for this company, so an opening
    ''' row must already exist.
    ''' </summary>
    Public Sub BankLedgerForLocal()
        Dim dbx As New DataClasses1DataContext
        If LookUpEdit1.Text = "" Then Exit Sub
        ' The row with the highest id is treated as the latest one, and its Closing_Balance is
        ' carried forward.
        Dim last = (From i In dbx.Bank_Balance_Ledgers Where i.identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If last Is Nothing Then
            Exit Sub
        Else
            Dim entry As New Bank_Balance_Ledger
            With entry
                .Date = DateDateEdit.DateTime
                .Type = "Expenses"
                .note = AmountSpinEdit.Text.ToString & " Rupees paid"
                .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
                .Company_Code = _CompanyCode
                .identy = Val(LookUpEdit1.EditValue)
                .Credit = Val(AmountSpinEdit.EditValue)
                ' For example, a latest closing balance of 1000 and an amount of 200 give 1200.
                .Closing_Balance = System.Convert.ToDouble(last.Closing_Balance) + Val(AmountSpinEdit.EditValue)

            End With

            dbx.Bank_Balance_Ledgers.InsertOnSubmit(entry)
            ' The credit row is saved before the debit row, so the debit row is saved later and
            ' should be the one the next lookup finds as the latest.
            dbx.SubmitChanges()

            If CheckEdit1.Checked = True Then
                ' The debit row's balance is built from this saved row in memory rather than read
                ' back from the database.
                Dim firstRow = entry
                entry = New Bank_Balance_Ledger
                With entry
                    .Date = DateDateEdit.DateTime
                    .Type = "Expenses"
                    .note = AmountSpinEdit.Text.ToString & " Rupees paid + debited also"
                    ' Both rows take the same Expense ID, which ties them to one expense.
                    .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
                    .Company_Code = _CompanyCode
                    .identy = Val(LookUpEdit1.EditValue)
                    .Debit = Val(AmountSpinEdit.EditValue)
                    ' This is based on the row just saved above. For example, 1200 - 200 = 1000.
                    .Closing_Balance = System.Convert.ToDouble(firstRow.Closing_Balance) + Val(-AmountSpinEdit.EditValue)

                End With

                dbx.Bank_Balance_Ledgers.InsertOnSubmit(entry)
                dbx.SubmitChanges()
            End If


        End If

    End Sub
    ''' <summary>
    ''' Does the same two-step posting against the business ledger, keyed by the number typed in
    ''' TextEdit1. There is no empty check, so an empty box gives Val 0 and the lookup uses Identy
    ''' 0.
    ''' </summary>
    Private Sub LinqForLocal()
        Dim dbx As New DataClasses1DataContext

        Dim last = (From i In dbx.Business_Balance_Ledgers Where i.Identy = Val(TextEdit1.Text) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If last Is Nothing Then
            Exit Sub
        Else
            Dim entry As New Business_Balance_Ledger
            With entry
                .Date = DateDateEdit.DateTime
                .Type = "Expenses"
                .Note = AmountSpinEdit.Text.ToString & " Rupees paid"
                .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
                .Company_Code = _CompanyCode
                .Identy = Val(TextEdit1.Text)
                .Credit = Val(AmountSpinEdit.EditValue)
                .Closing_Balance = System.Convert.ToDouble(last.Closing_Balance) + Val(AmountSpinEdit.EditValue)

            End With

            dbx.Business_Balance_Ledgers.InsertOnSubmit(entry)
            dbx.SubmitChanges()

            If CheckEdit1.Checked = True Then
                Dim firstRow = entry
                entry = New Business_Balance_Ledger
                With entry
                    .Date = DateDateEdit.DateTime
                    .Type = "Expenses"
                    .Note = AmountSpinEdit.Text.ToString & " Rupees paid + debited also"
                    .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
                    .Company_Code = _CompanyCode
                    .Identy = Val(TextEdit1.Text)
                    .Debit = Val(AmountSpinEdit.EditValue)
                    .Closing_Balance = System.Convert.ToDouble(firstRow.Closing_Balance) + Val(-AmountSpinEdit.EditValue)

                End With

                dbx.Business_Balance_Ledgers.InsertOnSubmit(entry)
                dbx.SubmitChanges()
            End If


        End If
    End Sub

#End Region

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub CategoryGridLookUpEdit_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles CategoryGridLookUpEdit.ButtonClick

        ' Only the Plus button is handled here.
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmCategory_List_xox(), False)
            ' After the category form call returns, the data source is pointed at the configured
            ' database, filtered by company code and refilled, so new categories appear in the
            ' lookup.
            Me.SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource4.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource4.Fill()

        End If
    End Sub

End Class
