Partial Public Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Background loader started by Load. On the UI thread it fills the business and bank
    ''' look-ups (SqlDataSource2 and SqlDataSource3) for the current company.
    ''' </summary>
    Private Sub LoadLookups()
        Invoke(Sub()
                   For Each Source As DevExpress.DataAccess.Sql.SqlDataSource In {SqlDataSource2, SqlDataSource3}
                       Source.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                       Source.Queries(0).Parameters(0).Value = _CompanyCode
                       Source.Fill()
                   Next
               End Sub)
    End Sub

End Class
