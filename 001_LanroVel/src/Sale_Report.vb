Public Class Sale_Report
    ''' <summary>
    ''' The sale invoice print: the company's heading, the customer and the invoice's lines with
    ''' their taxes and totals, for the invoice whose id is given.
    ''' </summary>
    Public Sub New(ByVal InvoiceId As Integer)
        InitializeComponent()
        XrLabel1.Text = _CompayName
        XrLabel2.Text = _CompanyAddress
        XrLabel3.Text = "GSTIN: " & _CompanyGSTTin
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = InvoiceId
    End Sub
End Class
