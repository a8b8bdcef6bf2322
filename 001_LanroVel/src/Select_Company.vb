''' <summary>
''' Lets the signed-in user pick one of the companies whose ids Sign_in put in _availablecompany,
''' then copies that company's settings into the shared globals the rest of the program reads. On
''' load, Nothing entries are skipped, the rest are converted to Integer, and only Companies rows
''' with those ids fill the list. OK, or a double-click that calls the same handler, needs a
''' selected Company; it then assigns name, code, address, prefixes, state, GST number, email and
''' SMS settings and closes with Yes. A register date that fails to read is stored as Nothing.
''' Cancel closes with Cancel and changes no global.
''' </summary>
Public Class Select_Company

    Private Sub Select_Company_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the companies allowed to the signed-in user are offered.
        Dim DB As New DataClasses1DataContext
        Dim ids As List(Of Integer) = _availablecompany.Cast(Of Object).Where(Function(c) c IsNot Nothing).Select(Function(c) Convert.ToInt32(c)).ToList
        ListBoxControl1.DataSource = (From i In DB.Companies Where ids.Contains(i.id) Select i).ToList
        ListBoxControl1.DisplayMember = "CompanyName"
        ListBoxControl1.ValueMember = "id"
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim com As Company = TryCast(ListBoxControl1.SelectedItem, Company)
        If com Is Nothing Then
            Msg("W:Please select a company.")
            Exit Sub
        End If
        _CompayName = com.CompanyName
        _CompanyCode = com.id
        _CompanyAddress = com.CompanyAddress
        _InvoiceLength = com.Invoice_Length
        _NewExpensePrefix = com.Expense_Prefix
        _NewReceiptPrefix = com.New_Receipt_Prefix
        _NewSalePrefix = com.New_Sale_Prefix
        _DeliveryChallanPrefix = com.DelivryChallan_Perfix
        _QTPrefix = com.Qt_Perfix
        _CompanyState = com.CompanyState
        _CompanyGSTTin = com.Company_GST_Tin
        Try
            _Companyregisterdate = com.date
        Catch ex As Exception
            _Companyregisterdate = Nothing
        End Try
        _SendInvoiceCopyToMe = Convert.ToBoolean(com.SendInvoiceCopyToMe)
        _EmailHost = com.EmailHost
        _EmailDisplayName = com.EmailDisplayName
        _EmailPassword = com.EmailPassword
        _From = com.From
        _SMSAPI = com.SMSURL
        _SMSRESPONSE = com.SMSResponse
        DialogResult = DialogResult.Yes
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub ListBoxControl1_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxControl1.DoubleClick
        SimpleButton1_Click(Nothing, Nothing)
    End Sub
End Class
