Imports WebSocket4Net
Imports System.Data.SqlClient
Imports System.Web.HttpUtility
Imports System.Drawing.Printing
Imports LanroVel.LanroVelDataSet
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports Newtonsoft.Json

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Builds the next invoice number from the company row's "New Sale Last" counter and moves that
    ''' counter on by one, so every call uses up a number even if the invoice is never saved.
    ''' </summary>
    Public Function GETCODE()

        '--------------------------invoice Auto generate code	

        Dim i As Integer
        ' One "0" per digit of _InvoiceLength becomes a custom numeric format; a length of 5 gives
        ' "00000". If _InvoiceLength is zero or less, the loop adds nothing and the number is
        ' printed without padding.
        For i = 1 To _InvoiceLength
            s.Append("0")
        Next
        Dim lastNumber As Integer
        ' Val reads only the leading numeric part and gives 0 for text with no number, so an empty
        ' counter starts the sequence at 1.
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))

        ' The counter is written back before the code is formatted, and both use lastNumber + 1, so the
        ' stored value always equals the number just handed out and the next call goes on from
        ' there.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)

        Dim code As String
        ' With prefix "INV", length 5 and a stored 41, this gives "INV00042". The zeros only pad:
        ' 123456 under "00000" stays "123456", with no digits cut off.
        code = _NewSalePrefix + String.Format("{0:" + s.ToString + "}", lastNumber + 1)

        Return code
    End Function

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
End Class
