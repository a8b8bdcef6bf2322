' Records cash movements for the current user at a billing counter, and filters product tiles by
' category. The submit handler reads the latest staff-ledger row for this user, company and
' counter. It asks for a password on adjustments, then inserts a new row whose closing amount is
' the previous closing amount plus or minus the entered sum. The type combo shows the CR/DR combo
' only for "Adjust", and the submit handler reads that combo only in that case. Pressing a
' category tile looks up the group's id and applies it as a filter on the product tile view for
' the selected layout.
Imports LanroVel.clsStockManage
Imports WebSocket4Net
Imports SuperSocket.ClientEngine
Imports System.IO
Imports System.IO.Compression
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Try
            ' Validation() gates the whole submit, and nothing is written when it returns False.
            If Validation() Then
                Dim db As New DataClasses1DataContext
                ' bill supplies the opening amount and shift number. With no earlier row it is
                ' Nothing, so reading bill.Closing_Amount throws and the catch logs it without
                ' inserting.
                Dim bill = (From i In db.Tbl_StaffMasters
                            Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName
                            Order By i.ID Descending
                            Select i).FirstOrDefault
                Dim strPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                Dim billcu As String = strPath & "\BillingCounter.txt"
                Dim strLine As String = ""
                If File.Exists(strPath & "\BillingCounter.txt") Then
                    Using reader As New StreamReader(billcu)
                        ' Only the first line is read. If the file is missing, strLine stays empty
                        ' and the row is saved with an empty counter.
                        strLine = reader.ReadLine()
                    End Using
                End If
                ' Runs the same latest-row query as bill. Its Sr_No plus one gives the next serial
                ' number, for example 7 becomes 8, and numbering starts at 1 when no row exists.
                Dim r = (From i In db.Tbl_StaffMasters
                            Where i.Company_Code = _CompanyCode And i.UserName = _UserName And i.Billing_Counter = GblCounterName
                            Order By i.ID Descending
                            Select i).FirstOrDefault
                If ComboBoxEdit1.Text = "Adjust" Then
                    Dim dbs As New NewsDBMLDataContext

                    ' The typed password must match Adjust_Pwd on a login whose id equals the
                    ' current user name. If none matches, a warning is shown and the method
                    ' returns before any insert.
                    Dim login = (From i In dbs.TblLogins
                                 Where i.Adjust_Pwd = txtPassword.Text And i.id = _UserName
                                 Order By i.UserName Descending
                                 Select i).FirstOrDefault
                    If login Is Nothing Then
                        XtraMessageBox.Show("Password is incorrect!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If

                Dim staff As New Tbl_StaffMaster
                With staff
                    If r IsNot Nothing Then
                        .Sr_No = r.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = Date.Now
                    .Billing_Counter = strLine
                    .UserName = _UserName
                    .Type = ComboBoxEdit1.Text
                    .Amount = Convert.ToDouble(TextEdit3.Text)
                    .Opening_Amount = Convert.ToDouble(bill.Closing_Amount)
                    ' Example with a previous closing of 500 and an amount of 120: Deposit or
                    ' Adjust CR gives 620. WithDraw, Cash Purchase, Cash Expense, or Adjust with
                    ' any other CR/DR choice gives 380. Any other type text leaves Cr_Dr and
                    ' Closing_Amount unset.
                    If ComboBoxEdit1.Text = "Adjust" Then
                        If ComboBoxEdit2.Text = "CR" Then
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                        Else
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                        End If

                    ElseIf ComboBoxEdit1.Text = "WithDraw" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Deposit" Then
                        .Cr_Dr = "CR"
                        .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Cash Purchase" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Cash Expense" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(bill.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    End If
                    .Remark = TextEdit4.Text
                    .Doc_No = ""
                    .Company_Code = _CompanyCode
                    ' The shift number is carried over from the previous ledger row.
                    .Sift_No = bill.Sift_No
                End With
                db.Tbl_StaffMasters.InsertOnSubmit(staff)
                db.SubmitChanges()
                ' Reached only after SubmitChanges succeeds.
                Clear_StaffManage()
            End If
        Catch ex As Exception
            ' The log entry appends the stack trace from its last lowercase "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage Submit" & Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Try
            ' Only "Adjust" lets the user pick CR or DR. All other types have a fixed direction in
            ' the submit handler.
            If ComboBoxEdit1.Text = "Adjust" Then
                ComboBoxEdit2.Visible = True
            Else
                ComboBoxEdit2.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage ComboBox Select Change" & Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnReceipt_Click(sender As Object, e As EventArgs)
        Try
            ' Opens a receipt screen in new-row mode through Child.
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt " & Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub TileView2_ItemPress(sender As Object, e As TileViewItemClickEventArgs) Handles TileView2.ItemPress
        Try
            ' A tile with a blank group name applies no filter.
            If GetRowValue(TileView2, colGroupName) <> "" Then
                Try
                    Dim f2 As New dr
                    Dim db As New DataClasses1DataContext
                    f2.boh = GetRowValue(TileView2, colGroupName)
                    ' Matches the group by name within the company. If names repeat, the row with
                    ' the highest id is used.
                    Dim itemGroup = (From i In db.Tbl_ItemGroups Where i.GroupName = f2.boh And i.CompanyCode = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()
                    If itemGroup IsNot Nothing Then
                        ' LayOut2, LayOut3 and LayOut4 filter TileView3, TileView4 and TileView5.
                        ' Any other layout text filters TileView1. Assigning FilterInfo replaces
                        ' that Group column's earlier filter, so one category shows at a time.
                        If CmbLayout.Text = "LayOut2" Then
                            TileView3.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        ElseIf CmbLayout.Text = "LayOut3" Then
                            TileView4.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        ElseIf CmbLayout.Text = "LayOut4" Then
                            TileView5.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        Else
                            TileView1.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        End If

                    End If
                Catch ex As Exception
                    ' Errors from the lookup or filtering are logged as "POS Filter". The outer
                    ' "POS Category" entry records only failures from reading the pressed row.
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Filter" & Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Category" & Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
