' Records either an opening balance for a business or an adjustment to its existing balance. The
' constructor picks the mode: "adjust" keeps the business id, hides the business picker and loads
' only that business, while any other mode has Load add a new bound balance row. The button
' handler then either saves that row through the table adapter and writes an "Opening" ledger
' entry, or calls Linq_Management to append an "Adjust" entry based on the latest one. Both paths
' insert through a fresh data context and close the form.
Imports DevExpress.XtraEditors.Controls
Public Class New_Ledger

    ''' <summary>
    ''' Set to "adjust" only by the constructor; any other value means opening-balance mode.
    ''' </summary>
    Dim identy As String
    Dim id As Integer

    Private Sub New_Ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If identy = "adjust" Then
            SpinEdit1.Focus()
        Else
            Me.BusinessBalanceBindingSource.AddNew()
            BusinessLookUpEdit.Focus()
        End If
    End Sub

    Public Sub Linq_Management()
        Dim db = New DataClasses1DataContext()

        ' The newest entry (highest id) for this business and company supplies the running
        ' balance; if none exists the method exits without writing or closing.
        Dim b = (From i In db.Business_Balance_Ledgers
                    Where i.Identy = id And
                                i.Company_Code = _CompanyCode
                    Order By i.id Descending
                    Select i).FirstOrDefault()
        If b Is Nothing Then
            Exit Sub
        End If
        Dim Ledger1 = New Business_Balance_Ledger
        With Ledger1
            .Date = Now
            .Type = "Adjust"
            .Doc_No = "Not Available"
            .Company_Code = _CompanyCode
            .Identy = id
            ' Index 0 means credit, which adds to the balance; otherwise debit subtracts. Example:
            ' previous closing 500, amount 200 as debit gives 300.
            If ComboBoxEdit1.SelectedIndex = 0 Then
                .Credit = Val(SpinEdit1.EditValue)
            Else
                .Debit = Val(SpinEdit1.EditValue)
            End If
            .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(b.Closing_Balance + SpinEdit1.Text), Val(b.Closing_Balance + -SpinEdit1.Text))
        End With
        db.Business_Balance_Ledgers.InsertOnSubmit(Ledger1)
        db.SubmitChanges()
        Me.Close()

    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If identy = "adjust" Then
            ' A zero amount is refused because it would post nothing.
            If SpinEdit1.Text <> 0 Then
                Linq_Management()
            Else
                Msg("Please Enter Balance")
                SpinEdit1.Focus()
            End If
        Else
            If BusinessLookUpEdit.Text <> "" Then

                Try
                    ' The company code is stamped on the bound row before saving; a save failure
                    ' shows the error and returns before any ledger entry is written.
                    SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
                    Me.Validate()
                    Me.BusinessBalanceBindingSource.EndEdit()
                    Me.Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)

                Catch ex As Exception
                    ErrorMessage(ex)
                    Exit Sub
                End Try

                Dim db = New DataClasses1DataContext
                Dim Ledger1 = New Business_Balance_Ledger
                With Ledger1
                    .Date = Now
                    .Type = "Opening"
                    .Note = "Opening with " + SpinEdit1.Text.ToString + IIf(ComboBoxEdit1.SelectedIndex = 0, " Credit", " Debit")
                    .Doc_No = "Not Available"
                    .Company_Code = _CompanyCode
                    .Identy = Val(BusinessLookUpEdit.EditValue)
                    If ComboBoxEdit1.SelectedIndex = 0 Then
                        .Credit = Val(SpinEdit1.EditValue)
                    Else
                        .Debit = Val(SpinEdit1.EditValue)
                    End If
                    ' An opening entry has no predecessor, so the closing balance is just the
                    ' amount, negated for debit: 1000 debit gives -1000.
                    .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(SpinEdit1.Text), Val(-SpinEdit1.Text))
                End With
                db.Business_Balance_Ledgers.InsertOnSubmit(Ledger1)
                db.SubmitChanges()
                Me.Close()
            Else
                Msg("Please Select Ledger Name")
                BusinessLookUpEdit.Focus()
            End If
        End If
 
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        ' With a zero amount the side is forced to credit and locked until a value is entered.
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0
        Else
            ComboBoxEdit1.Enabled = True
        End If
    End Sub

    Public Sub New(modeness As String, idddd As Integer)
        InitializeComponent()
        ' In adjust mode FillBy replaces this company-wide list with just the given business, so
        ' setting the lookup to id below can display it.
        Business1TableAdapter.Fill(DrateNex_OfficeDataSet.Business1, _CompanyCode)
        If modeness = "adjust" Then
            Me.Business1TableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business1, idddd)
            Me.Text = "Adjust Balance"
            ' Shrinks the form and raises the button to close the gap left by the hidden business
            ' item.
            Me.Height = Me.Height - 25
            SimpleButton1.Top = SimpleButton1.Top - 25
            ItemForBusiness.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem1.Text = "Amount"
            identy = "adjust"
            id = idddd
            BusinessLookUpEdit.EditValue = id
        End If
    End Sub
End Class
