' Reacts to a party being picked on a sale invoice form and records the sale in a running balance
' ledger. The edit-value handler reads the picked row's Role, GST Tin and State, then sets button
' tags, the GST tax columns, the invoice row, the caption and the shown balance.
' Linq_Management_ForNew appends one ledger row per saved change in invoice total. It uses
' OldValue, formMode and the grid totals, so those must be current before it is called.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraRichEdit
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports System.Text
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        ' The Role text is kept in the button's tag, and the button is enabled only when that text
        ' is non-empty.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")

        If BarButtonItem3.Tag <> "" Then

            BarButtonItem3.Enabled = True
        Else

            BarButtonItem3.Enabled = False

        End If

        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then

            BarButtonItem2.Enabled = True
        Else

            BarButtonItem2.Enabled = False

        End If


        ' A party in the company's own state gets the SGST and CGST columns, and any other state
        ' gets IGST, so only one tax scheme shows at a time.
        If LookUpColumn(sender, "State") = _CompanyState Then

            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True

            colCGST.Visible = True
            colCGSTAmt_.Visible = True

            If TextEdit2.Text <> "" Then

                alert(Me, "IGST Hidden", "You're going to sale item to same country")

            End If



        Else

            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False

            colCGST.Visible = False
            colCGSTAmt_.Visible = False

            If TextEdit2.Text <> "" Then

                alert(Me, "IGST Visible", "You're going to sale item to different country")

            End If

        End If


        ' Copies the party's GST Tin and Role into the current invoice row, so they are saved
        ' along with the invoice.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))


        If TextEdit2.Text <> "" Then

            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")

        Else

            RibbonControl1.ApplicationDocumentCaption = ""

        End If


        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext

            ' The ledger row with the highest id for this party and company is taken as the latest
            ' balance.
            Dim lastBalance As Business_Balance_Ledger = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

            If lastBalance Is Nothing Then

                LblPayment.Text = "0.00"

            Else

                LblPayment.Text = Convert.ToDouble(lastBalance.Closing_Balance)

            End If

        End If


        If TextEdit2.Text <> "" Then


            ' Rows are selected in both branches, and only the button panel's state depends on
            ' whether a party is set.
            GridView1.SelectAll()

            WindowsUIButtonPanel1.Enabled = True

        Else

            GridView1.SelectAll()

            WindowsUIButtonPanel1.Enabled = False
        End If


    End Sub

    Public Sub Linq_Management_ForNew()

        Dim db As New DataClasses1DataContext


        ' An unchanged total writes nothing. In edit mode this also covers the case where OldValue
        ' equals the total, so no adjusting row is made.
        If GetTotal(colTotalAmt_) = OldValue Then

            Return

        End If


        Dim lastBalance As Business_Balance_Ledger = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

        ' A party with no earlier ledger row gets no entry, because there is no closing balance to
        ' carry forward.
        If lastBalance Is Nothing Then

            Return

        End If

        Dim entry As New Business_Balance_Ledger
        With entry

            .Date = (DateEdit1.DateTime)
            .Type = "Sale Item "
            .Note = GetTotal(colTotalAmt_).ToString + " Ruppes debit added"

            If formMode = Mode.EditRow Then

                .Type = "Sale Item Adjust"

                ' Editing writes only the change. With OldValue 300 and a new total 250, a credit
                ' of 50 is recorded.
                If OldValue > GetTotal(colTotalAmt_) Then

                    Dim difference = OldValue - GetTotal(colTotalAmt_)

                    .Note = difference.ToString + " Ruppes cleared from sale"

                    .Credit = difference

                ElseIf OldValue < GetTotal(colTotalAmt_) Then

                    Dim difference = GetTotal(colTotalAmt_) - OldValue

                    .Note = difference.ToString + " Ruppes added from sale"

                    .Debit = difference

                End If

            End If


            ' When Invoice_ID has no text, the number typed on the form is used. Otherwise the
            ' next number is built from the prefix and Invoice_ID plus one, in format s.
            If Invoice_ID.ToString = "" Then

                .Doc_No = TextEdit1.Text

            Else

                .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString) + 1)

            End If
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)

            If formMode = Mode.NewRow Then
                .Debit = GetTotal(colTotalAmt_)

            End If

            ' For a new sale the closing balance drops by the total. A last balance of 1000 and a
            ' sale of 250 give a debit of 250 and a closing balance of 750.
            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + (-GetTotal(colTotalAmt_))

            ' In edit mode this overwrites the value above. With OldValue 300, a total of 250 and
            ' a last balance of 1000, the result is 1050.
            If formMode = Mode.EditRow Then

                If OldValue > GetTotal(colTotalAmt_) Then

                    Dim difference = OldValue - GetTotal(colTotalAmt_)

                    .Closing_Balance = (lastBalance.Closing_Balance + difference)

                ElseIf OldValue < GetTotal(colTotalAmt_) Then

                    Dim difference = GetTotal(colTotalAmt_) - OldValue

                    .Closing_Balance = (lastBalance.Closing_Balance + (-difference))

                End If

            End If

        End With

        ' The entry is written at once, on its own data context, apart from any save of the
        ' invoice itself.
        db.Business_Balance_Ledgers.InsertOnSubmit(entry)
        db.SubmitChanges()


    End Sub


End Class
