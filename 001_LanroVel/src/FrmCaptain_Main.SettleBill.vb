' Settles the current bill as unpaid or paid, and opens a report preview. Choosing paid only swaps
' Panel1 for Panel2; the Panel2 handler then does the paid settlement. Both settling paths build
' the next invoice number from the newest saved invoice of _CompanyCode. They share the field s
' (zero pad), Invoice_ID, and the company and sale binding sources. They write the new number into
' both before saving.
Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click

        ' When the paid option is selected, nothing is saved here, and the sale is settled later
        ' by SimpleButton15.
        If RadiIsPaid.Text = 1 Then
            Try


                Panel2.Visible = True
                Panel2.BringToFront()
                Panel1.Visible = False
            Catch ex As Exception
            End Try

        Else


            Try

                ' With no rows in TileView3, nothing is numbered or saved.
                If TileView3.DataRowCount = 0 Then Exit Sub

                Dim db As New DataClasses1DataContext

                ' "Newest" means the highest id for this company, not the highest Invoice_ID text.
                Dim lastInvoice = (From ii In db.Sale_Invoices Where ii.Company_Code = _CompanyCode Select ii).OrderByDescending(Function(ii) ii.id).FirstOrDefault
                s.Clear()


                ' s becomes a pad of _InvoiceLength zeroes, used below as a custom number format.
                For cnt As Integer = 1 To _InvoiceLength
                    s.Append("0") ' Add zeroes 
                Next

                If IsNothing(lastInvoice) = False Then
                    Dim lastInvoiceId As String = lastInvoice.Invoice_ID
                    ' The prefix is dropped by length only, so a stored ID with a differently
                    ' sized prefix or a non-numeric rest makes CDbl throw, which the Catch shows.
                    ' Example: prefix "INV", pad "00000", last "INV00041" gives 41, so "New Sale
                    ' Last" becomes 42 and the invoice "INV00042".
                    Invoice_ID = lastInvoiceId.Substring(Convert.ToInt32(_NewSalePrefix.Length))

                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last",
                                                 CDbl(Invoice_ID.ToString()) + 1)

                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]",
                                                 _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString()) + 1))
                Else


                    ' With no earlier invoice for the company, the number is built from whatever
                    ' Invoice_ID already holds.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last",
                                                 CDbl(Invoice_ID.ToString()) + 1)

                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]",
                                                 _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString()) + 1))
                End If
                ' The status is set before Save_Sales so the saved row carries it.
                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Ispaid", "UnPaid")

                Save_Sales()

                FillKotData()

                ' These follow-up calls run only after a successful save. Any earlier exception
                ' skips them and shows its message.
                SimpleButton9_Click(Nothing, Nothing)
                rr()

                Panel1.Visible = False

            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
            End Try
        End If


    End Sub
    Private Sub SimpleButton15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        Try

            If TileView3.DataRowCount = 0 Then Exit Sub



            Dim db As New DataClasses1DataContext

            Dim lastInvoice = (From ii In db.Sale_Invoices Where ii.Company_Code = _CompanyCode Select ii).OrderByDescending(Function(ii) ii.id).FirstOrDefault
            s.Clear()


            For cnt As Integer = 1 To _InvoiceLength
                s.Append("0") ' Add zeroes 
            Next

            If IsNothing(lastInvoice) = False Then
                Dim lastInvoiceId As String = lastInvoice.Invoice_ID
                Invoice_ID = lastInvoiceId.Substring(Convert.ToInt32(_NewSalePrefix.Length))

                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last",
                                             CDbl(Invoice_ID.ToString()) + 1)

                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]",
                                             _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString()) + 1))
            Else


                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last",
                                             CDbl(Invoice_ID.ToString()) + 1)

                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]",
                                             _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString()) + 1))
            End If
            ' Inventory, management, staff and payment data are saved before the sale row is
            ' marked Paid and saved.
            saveinventory()
            Linq_Management_ForNew()
            Save_StaffMaster()
            Save_PaymentOption()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Ispaid", "Paid")

            Save_Sales()

            FillKotData()

            SimpleButton9_Click(Nothing, Nothing)
            rr()
            Panel2.Visible = False

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub SimpleButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        Try
            ' Any failure opening the preview is silently ignored.
            Child(New FrmPerviewReport, False)
        Catch ex As Exception
        End Try
    End Sub
End Class
