' Fills the wallet picker, resets item tile filters and reloads item data, and records staff cash
' movements for the point-of-sale control. A cash movement goes through Validation, then the
' submit handler reads the latest Tbl_StaffMaster row for the user, company and counter, derives
' the new serial number and opening and closing amounts, inserts one row, and resets the inputs.
' The type chosen in ComboBoxEdit1 decides whether the CR/DR picker ComboBoxEdit2 is shown, and it
' matters only for Adjust. Each handler catches its own exceptions and appends them, with a label,
' to Setting\log.txt under the startup path instead of rethrowing.
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Customization
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraLayout
Imports DevExpress.Pdf
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Table"
    ''' <summary>
    ''' Replaces CmbWallet's items with the distinct Detail values of WALLET payment options. The
    ''' query runs before the list is cleared, so a database failure leaves the earlier items in
    ''' place.
    ''' </summary>
    Public Sub FillWallet()
        Try
            Dim dtWallet As New DataTable
            Using SqlConn As New SqlConnection(con)
                SqlConn.Open()
                Dim SqlCmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType='WALLET'", SqlConn)
                Using da As New SqlDataAdapter(SqlCmd)
                    da.Fill(dtWallet)
                End Using
            End Using

            CmbWallet.Properties.Items.Clear()
            For Each row As DataRow In dtWallet.Rows
                CmbWallet.Properties.Items.Add(row("Detail"))
            Next

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Fill Wallet" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "Command Button"
    Private Sub SimpleButton16_Click_1(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            ' Hides the detail panel and resets it through the class's Clear method.
            PnlDetail.Visible = False
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Close Detail" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            ' Removes the filters on all four tile views before reloading, so the reloaded items
            ' show unfiltered.
            TileView1.ActiveFilter.Clear()
            TileView3.ActiveFilter.Clear()
            TileView4.ActiveFilter.Clear()
            TileView5.ActiveFilter.Clear()

            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            ' The connection string gets the XPO provider prefix on every click, and the first
            ' parameter of the first query gets the company code before Fill runs.
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource2.Fill()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Clear" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Gathers every failing message into one box and moves focus to the first failing field. The
    ''' amount check rejects only empty text or the exact text "0", so input such as "0.00" passes
    ''' here.
    ''' </summary>
    Private Function Validation() As Boolean
        Try
            Dim ret As Boolean = True
            Dim ErrorMessage As String = ""
            If ComboBoxEdit1.Text = "" Then
                ErrorMessage = ErrorMessage + "Please Select Type." + vbNewLine
                ComboBoxEdit1.Focus()
                ret = False
            End If
            If (TextEdit3.Text = "") Or (TextEdit3.Text = "0") Then
                ErrorMessage = ErrorMessage + "Please Enter Amount." + vbNewLine
                ' Focus moves to the amount only when the type check passed, so it stays on the
                ' type field if both fail.
                If ret = True Then
                    TextEdit3.Focus()
                End If

                ret = False
            End If
            If ret = False Then
                DevExpress.XtraEditors.XtraMessageBox.Show(ErrorMessage, "Validation", MessageBoxButtons.OK)
            End If
            Return ret
        Catch ex As Exception
            ' After this Catch the function ends without Return, so Visual Basic returns the
            ' default False and the submit handler inserts nothing.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Validation" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    Private Sub Clear_StaffManage()
        Try
            ComboBoxEdit1.Text = ""
            ' Puts the adjustment direction back to its default, credit.
            ComboBoxEdit2.Text = "CR"
            TextEdit3.Text = ""
            TextEdit4.Text = ""
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Clear StaffManage" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click

        Try


            If Validation() = True Then
                Dim ctx As New DataClasses1DataContext

                ' Takes the newest row by ID for this user, company and GblCounterName. Its
                ' Closing_Amount becomes the new opening balance and the base for the new closing
                ' balance. With no match, obj is Nothing, reading Closing_Amount throws, and the
                ' error is logged with no insert.
                Dim obj As Tbl_StaffMaster = (From i In ctx.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault()
                Dim path As String = Application.StartupPath
                ' Removes the \bin\x86\Release part of the startup path, so BillingCounter.txt is
                ' looked for above that build folder. Other paths are used unchanged.
                path = path.Replace("\bin\x86\Release", "")
                Dim fileName As String = path + "\BillingCounter.txt"


                Dim readText As String = ""
                ' Only the first line of the file is read. If the file is missing, the new row's
                ' Billing_Counter stays an empty string, although the lookups filter on
                ' GblCounterName.
                If File.Exists(path + "\BillingCounter.txt") Then
                    Using sr As StreamReader = New StreamReader(fileName)
                        readText = sr.ReadLine()
                    End Using
                End If

                ' Uses the same filter as obj and serves only to number the new row.
                Dim obj1 As Tbl_StaffMaster = (From i In ctx.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.UserName = _UserName And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault()


                Dim i1 As New Tbl_StaffMaster()
                With i1
                    ' Continues the serial numbering, so a latest Sr_No of 7 gives 8.
                    .Sr_No = If(obj1 Is Nothing, 1, obj1.Sr_No + 1)
                    .P_Date = Now
                    .Billing_Counter = readText
                    .UserName = _UserName
                    .Type = ComboBoxEdit1.Text
                    .Amount = Convert.ToDouble(TextEdit3.Text)
                    .Opening_Amount = Convert.ToDouble(obj.Closing_Amount)
                    ' Deposit adds the amount, while WithDraw, Cash Purchase and Cash Expense
                    ' subtract it. For example, a closing balance of 500 and a WithDraw of 120
                    ' give opening 500, closing 380 and DR. Any other type text leaves Cr_Dr and
                    ' Closing_Amount unset.
                    If (ComboBoxEdit1.Text = "Adjust") Then
                        ' For Adjust, any direction text other than exactly "CR" is treated as a
                        ' debit, but the text itself is stored as Cr_Dr.
                        If ComboBoxEdit2.Text = "CR" Then
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                        Else
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                        End If
                    ElseIf (ComboBoxEdit1.Text = "WithDraw") Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf (ComboBoxEdit1.Text = "Deposit") Then
                        .Cr_Dr = "CR"
                        .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                    ElseIf (ComboBoxEdit1.Text = "Cash Purchase") Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf (ComboBoxEdit1.Text = "Cash Expense") Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(obj.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    End If

                    .Remark = TextEdit4.Text
                    .Doc_No = ""
                    .Company_Code = _CompanyCode
                    ' Carries the shift number forward from the latest row.
                    .Sift_No = obj.Sift_No
                End With
                ctx.Tbl_StaffMasters.InsertOnSubmit(i1)

                ' The inputs are reset only after the insert succeeds, so a failed submit keeps
                ' what the user typed.
                ctx.SubmitChanges()
                Clear_StaffManage()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Staff Manage Submit" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "Combobox Selected Index Change"
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Try
            ' The direction picker is shown only for Adjust. Its text is kept when hidden, but the
            ' submit handler ignores it for other types.
            If ComboBoxEdit1.Text = "Adjust" Then
                ComboBoxEdit2.Visible = True
            Else
                ComboBoxEdit2.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Staff Manage ComboBox Select Change" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
    Private Sub btnReceipt_Click(sender As Object, e As EventArgs)
        Try
            ' Opens a new PosReceipt in NewRow mode through the class's Child method, passing
            ' False.
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Receipt " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
