' Backs a form for entering a new expense, either as a payment against a purchase or as a local
' expense, chosen by the action string passed to the constructor. The constructor loads the
' company row, shows the controls for that mode, adds a new expense row and gives it a generated
' code from GETCODE. Each toolbar button calls save with a type label. Save recomputes the code
' from the company's last stored expense, posts ledger entries for the mode, then writes the
' expense row and closes the form. The shared zeroMask builder and the company "New Expense Last"
' counter link code generation across these methods.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.DataAccess.ConnectionParameters

Partial Public Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

    Private characters As New System.Text.StringBuilder()
    Private numbers As New System.Text.StringBuilder()
    ''' <summary>
    ''' Holds one "0" per digit of the invoice length, for use as a custom numeric format. It is
    ''' only ever appended to, so save clears it before rebuilding.
    ''' </summary>
    Private zeroMask As New System.Text.StringBuilder()
    ''' <summary>
    ''' Holds the numeric part of the company's last saved expense ID, parsed in save.
    ''' </summary>
    Dim Invoice_ID As Integer = 0

    Public Sub New(Action As String)
        act = Action
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        ' Purchase mode shows the purchase picker and fills SqlDataSource1. Any other action shows
        ' the category, payment and two extra layout items and fills SqlDataSource4 instead. Both
        ' modes shrink the form by a different height.
        If Action = "Purchase" Then
            ItemForAllPurchases.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ' The XPO provider key is put in front of the stored connection string so the
            ' DevExpress data source knows to use SQL Server.
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource1.Fill()
            Me.Height -= 45
        Else
            LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ItemForCategory.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource4.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource4.Fill()
            Me.Height -= 20
            lblPay.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        'This for  adding pressed Invoie number 
        TblExpensesBindingSource.AddNew()
        ' The new row starts with today's date, an amount of 1 and a freshly generated expense
        ' code.
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Date", Now)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Amount", 1)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID", GETCODE())
    End Sub
    ''' <summary>
    ''' Builds the next code by reading the company's "New Expense Last" counter, writing back the
    ''' counter plus one, and zero-padding that value to the invoice length. For example, with a
    ''' length of 4 and a stored last value of 41, the counter becomes 42 and the code is the prefix
    ''' followed by "0042".
    ''' </summary>
    Public Function GETCODE()
        Dim newCode As String
        Dim idnew As Integer
        For i = 1 To _InvoiceLength
            zeroMask.Append("0")
        Next
        idnew = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Last", idnew + 1)
        newCode = _NewExpensePrefix + String.Format("{0:" + zeroMask.ToString() + "}", idnew + 1)
        Return newCode
    End Function

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(sender, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "We'll add credit after debit directly.")
    End Sub

    Public Sub LinqForPurchases()
        Dim db As DataClasses1DataContext = New DataClasses1DataContext()
        ' The party is found by TextEdit1, which the grid lookup fills with the chosen row's id.
        ' Only the newest ledger row for that party and company is used.
        Dim last = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit1.Text) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        ' With no earlier ledger row there is no balance to carry forward, so no entry is posted.
        If last Is Nothing Then : Return : End If
        Dim entry As New Business_Balance_Ledger
        With entry
            .Date = Me.DateDateEdit.DateTime
            .Type = "Expenses"
            .Note = AmountSpinEdit.Text.ToString + " Rupees paid and now debited"
            .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit1.Text)
            .Debit = Val(AmountSpinEdit.EditValue)
            ' The new closing balance is the previous one minus the amount. For example, 500 with
            ' an amount of 120 gives 380.
            .Closing_Balance = Convert.ToDouble(last.Closing_Balance) + Val(-AmountSpinEdit.EditValue)
        End With
        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()
    End Sub
    Public Sub BankLedgerForPurchase()
        Dim db As DataClasses1DataContext = New DataClasses1DataContext()
        ' Returns without a bank entry when no bank account is chosen.
        If LookUpEdit1.Text = "" Then : Return : End If
        Dim last = (From i In db.Bank_Balance_Ledgers Where i.identy = LookUpEdit1.EditValue And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If last Is Nothing Then : Return : End If
        Dim entry As New Bank_Balance_Ledger
        With entry
            .Date = Me.DateDateEdit.DateTime
            .Type = "Expenses"
            .note = AmountSpinEdit.Text.ToString + " Rupees paid and now debited"
            .Doc_No = GetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID")
            .Company_Code = _CompanyCode
            .identy = Val(LookUpEdit1.EditValue)
            .Credit = Val(AmountSpinEdit.EditValue)
            ' The amount is recorded as a credit, and the bank's last closing balance is reduced
            ' by the same amount.
            .Closing_Balance = Convert.ToDouble(last.Closing_Balance) + Val(-AmountSpinEdit.EditValue)
        End With
        db.Bank_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()
    End Sub


    Public Sub save(what As String)
        Dim db As NewsDBMLDataContext = New NewsDBMLDataContext
        ' Gets the company's expense with the highest id. Its code decides the number used for the
        ' new row, replacing the one set in the constructor.
        Dim lastExpense As tblExpense = (From i In db.tblExpenses Where i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        Dim n As Integer
        Dim txt As String
        ' zeroMask is a shared field that the code only appends to, so it is cleared before the zero mask
        ' is rebuilt.
        zeroMask.Clear()
        For n = 1 To _InvoiceLength
            zeroMask.Append("0")
        Next
        If lastExpense IsNot Nothing Then
            txt = lastExpense.ExpenseID
            ' Removes the prefix and converts the remaining digits to an integer.
            Invoice_ID = txt.Substring(_NewExpensePrefix.Length)
            ' Adding 1 to the string converts it to a number, so "41" becomes 42 rather than a
            ' joined string. That value goes to the company counter and, zero-padded, to the row's
            ' expense ID.
            SetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Last", (Invoice_ID.ToString) + 1)
            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "[Expense ID]", _NewExpensePrefix + String.Format("{0:" + zeroMask.ToString() + "}", (Invoice_ID.ToString) + 1))
        End If
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Type", what)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "User_ID", _UserName)
        ' Purchase saves post to the party ledger and then the bank ledger. Each of those submits
        ' on its own context before the expense row is written.
        If act = "Purchase" Then 'Purchase Thing
            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Payment Against Purchase", True)
            LinqForPurchases()
            BankLedgerForPurchase()
        Else 'Local -Other Thing
            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Payment Against Purchase", False)
            LinqForLocal()
        End If
        Try
            ' Validate and EndEdit push pending control edits into the bound row, so Update writes
            ' the final values. The form closes only if the update succeeds.
            Me.Validate()
            Me.TblExpensesBindingSource.EndEdit()
            Me.TblExpensesTableAdapter.Update(Me.DatasetExtra.tblExpenses)
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        save("Un-Billed")
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        save("With GST")
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        save("Without GST")
    End Sub

    Private Sub GridLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit1.EditValueChanged
        ' Shows the chosen party's most recent closing balance, or 0.00 when it has no ledger
        ' rows.
        Me.TextEdit1.Text = GridLookUpEdit1.Properties.View.GetFocusedRowCellValue(colid)
        If Me.GridLookUpEdit1.Text <> "" Then
            Dim db As DataClasses1DataContext = New DataClasses1DataContext()
            Dim last = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(GridLookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If last Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(last.Closing_Balance)
            End If
        End If
    End Sub

End Class
