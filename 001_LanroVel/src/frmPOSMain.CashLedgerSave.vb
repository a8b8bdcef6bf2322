' Appends the current sale's cash payments to a running staff cash ledger through a LINQ to SQL
' data context. It reads the user's latest ledger row to get the opening balance and shift, and
' the counter's latest row to get the serial number. It then inserts one row for each CASH
' payment, submitting each row before the next so that balances and serials chain. The billing
' counter written to each row comes from a text file beside the application, not from the counter
' name used in the queries.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Net.Mail
Imports System.Text
Imports LanroVel.GlobalModule
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports ShivaPOS
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports System.Runtime.InteropServices
Imports DevExpress.XtraPivotGrid
Imports Shiva_ArchiveExpress

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Writes one CR ledger entry for each CASH payment row in dtDetail. Errors are logged and
    ''' shown, and the sale goes on.
    ''' </summary>
    Sub Save_StaffMaster1()
        Try
            Dim db As New DataClasses1DataContext
            ' itm is this user's newest row for this company and counter. It supplies the opening
            ' amount and shift number, and is Nothing when the user has no row.
            Dim itm As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where
                                  i.UserName = _UserName And
                                          i.Company_Code = _CompanyCode And
                                          i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

            Dim strpath As String = Application.StartupPath
            ' Removes the release build folder from the path, so the file is looked for in the
            ' project root when run from there; other startup paths are used unchanged.
            strpath = strpath.Replace("\bin\x86\Release", "")

            Dim fileName As String = strpath & "\BillingCounter.txt"
            Dim FinalIpAddress As String = ""
            If File.Exists(fileName) Then
                Using sr As TextReader = New StreamReader(fileName)
                    ' Only the first line of the file is read. With no file, FinalIpAddress keeps
                    ' its initial value.
                    FinalIpAddress = sr.ReadLine
                End Using
            End If

            ' lastEntry ignores the user, so serials run per company and counter across all staff.
            Dim lastEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where
                                  i.Company_Code = _CompanyCode And
                                          i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

            For I As Integer = 0 To dtDetail.Rows.Count - 1
                With dtDetail.Rows(I)
                    If .Item("PayType") = "CASH" Then
                        Dim newEntry As New Tbl_StaffMaster

                        With newEntry
                            If lastEntry IsNot Nothing Then
                                ' For example, a last Sr_No of 41 gives 42, and a second cash row
                                ' in the same sale gets 43 because lastEntry is replaced below.
                                .Sr_No = lastEntry.Sr_No + 1
                            Else
                                .Sr_No = 1
                            End If

                            .P_Date = Date.Now
                            .Billing_Counter = FinalIpAddress
                            .UserName = _UserName
                            .Type = "BUY"
                            .Amount = Convert.ToDouble(dtDetail.Rows(I).Item("Amount"))
                            .Cr_Dr = "CR"
                            .Opening_Amount = If(itm IsNot Nothing, Convert.ToDouble(itm.Closing_Amount), 0)
                            ' Closing is the previous closing plus this payment, e.g. 500 + 120 =
                            ' 620. With no earlier entry of this user, it opens at 0.
                            .Closing_Amount = If(itm IsNot Nothing, Convert.ToDouble(itm.Closing_Amount), 0) + Convert.ToDouble(dtDetail.Rows(I).Item("Amount"))
                            .Sift_No = If(itm IsNot Nothing, itm.Sift_No, Nothing)
                            .Remark = ""
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = CStr(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]"))
                            Else
                                ' The document number is the prefix plus the next invoice number,
                                ' formatted with the pattern held in s.
                                .Doc_No = _NewSalePrefix & String.Format("{0:" + s.ToString() + "}", CDbl(Invoice_ID.ToString()) + 1)
                            End If

                            .Company_Code = _CompanyCode
                        End With
                        db.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                        ' Submitting inside the loop commits each row on its own, so a failure
                        ' partway leaves earlier rows saved.
                        db.SubmitChanges()
                        ' Carrying the new row forward makes the next cash row open at this row's
                        ' closing amount and take the next serial.
                        lastEntry = newEntry
                        itm = newEntry
                    End If
                End With
            Next
        Catch ex As Exception
            ' The log keeps only the stack trace text from its last "c" onward, appended to
            ' log.txt under the Setting folder.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "---Pos Seve Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

End Class
