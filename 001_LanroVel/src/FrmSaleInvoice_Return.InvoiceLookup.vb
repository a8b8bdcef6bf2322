' Loads a sale invoice into the return form by the invoice number typed in TextEdit1, limited to
' the current company. Both handlers take the same steps: pick the newest matching invoice,
' resolve its business, copy the header fields, then refill the item-list table through the table
' adapter. When nothing matches, the Enter-key handler leaves the form as it was, while the
' value-changed handler blanks the fields and empties the item table. Any exception is shown in a
' message box instead of propagating.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                Dim invoice As Sale_Invoice
                Dim db As New DataClasses1DataContext

                ' The match is exact string equality. If several rows share the number within a
                ' company, the descending id order makes FirstOrDefault take the latest one: with
                ' ids 12 and 40, row 40 wins.
                invoice = (From i In db.Sale_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

                If invoice IsNot Nothing Then
                    ' Both dates are set to the current moment, not copied from the invoice.
                    DateEdit1.DateTime = Now
                    DateEdit2.DateTime = Now

                    ' Business_Name holds the business id as text, and Val reads its leading
                    ' digits. "17" gives 17, while text with no leading digits gives 0.
                    Dim business As linqBusiness = (From i In db.linqBusinesses Where i.id = Val(invoice.Business_Name) And i.Company_Code = GlobalModule._CompanyCode Order By i.id Descending Select i).FirstOrDefault

                    ' With no business found, TextEdit2 keeps whatever text it already had.
                    If business IsNot Nothing Then
                        TextEdit2.Text = business.Business_Name
                    End If

                    ReferenceTextEdit.Text = invoice.Reference
                    AdvanceTextEdit.EditValue = invoice.Advance

                    TextEdit6.Text = invoice.Eco__Merchant_Id
                    TextEdit5.Text = invoice.Eco__Ope__GSTTin

                    TextEdit4.Text = invoice.Shipping_Address
                    TextEdit3.Text = invoice.Billing_Address

                    'This line of code loads data into the 'DrateNex_OfficeDataSet.Sale_Invoice_Item_List' table. You can move, or remove it, as needed.
                    Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, invoice.id)
                End If
            End If
        Catch ex As Exception
            ' Fields assigned before the failure keep their new values, so the form can show a
            ' partly loaded invoice.
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every change to the value, so each keystroke or pick queries the database. A
    ''' partial number that matches nothing clears the earlier invoice's details from the screen.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        ' Duplicates the Enter-key lookup step for step, so a change to one usually belongs in the
        ' other.
        Try
            Dim invoice As Sale_Invoice
            Dim db As New DataClasses1DataContext

            invoice = (From i In db.Sale_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

            If invoice IsNot Nothing Then
                DateEdit1.DateTime = Now
                DateEdit2.DateTime = Now

                Dim business As linqBusiness = (From i In db.linqBusinesses Where i.id = Val(invoice.Business_Name) And i.Company_Code = GlobalModule._CompanyCode Order By i.id Descending Select i).FirstOrDefault

                ' Here too a missing business leaves the name from an earlier match on screen.
                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name
                End If

                ReferenceTextEdit.Text = invoice.Reference
                AdvanceTextEdit.EditValue = invoice.Advance

                TextEdit6.Text = invoice.Eco__Merchant_Id
                TextEdit5.Text = invoice.Eco__Ope__GSTTin

                TextEdit4.Text = invoice.Shipping_Address
                TextEdit3.Text = invoice.Billing_Address

                'This line of code loads data into the 'DrateNex_OfficeDataSet.Sale_Invoice_Item_List' table. You can move, or remove it, as needed.
                Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, invoice.id)
            Else
                TextEdit2.Text = ""
                ReferenceTextEdit.Text = ""
                AdvanceTextEdit.EditValue = Nothing
                TextEdit6.Text = ""
                TextEdit5.Text = ""
                TextEdit4.Text = ""
                TextEdit3.Text = ""
                ' Empties the rows loaded by the previous Fill, so items from an earlier invoice
                ' do not linger.
                Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
