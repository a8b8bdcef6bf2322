' Imports contacts from an Excel sheet, shows them in a grid, checks the required columns and
' writes each row to the database through LINQ to SQL. Browsing loads the sheet twice: once into
' the shared DataSet `dts` through OleDb, and once into ExcelDataSource1 for the grid. Verify and
' Save both read `dts`, so a file must be browsed before either runs. Save stays disabled until
' Verify finds no failing rows, and Clear resets the form after a save and on load. The grid's row
' styling applies the same four rules as Verify, so failing rows show up before verification.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Public Class FrmImport_Contact
    ''' <summary>
    ''' Connection, adapter and DataSet are kept at form level because `dts`, filled in
    ''' btnBrower_Click, is later read by BtnVerify_Click and btnSave_Click.
    ''' </summary>
    Dim excelConnection As OleDbConnection
    Dim excel As String
    Dim dta As OleDbDataAdapter
    Dim dts As DataSet
    ''' <summary>
    ''' Resets the form to its empty state and disables Save, so a new verification is needed. Any
    ''' exception here is swallowed.
    ''' </summary>
    Private Sub Clear()
        Try
            btnSave.Enabled = False
            TextBox1.Text = ""

            ExcelDataSource1.Dispose()
            GridControl1.DataSource = Nothing
            lblSuccess.Text = 0
            lblFail.Text = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBrower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrower.Click
        Try
            Dim dialog As New OpenFileDialog()
            dialog.Filter = "All files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            If dialog.ShowDialog() = DialogResult.OK Then
                If dialog.FileName <> "" Then
                    Dim file As New IO.FileInfo(dialog.FileName)
                    TextBox1.Text = dialog.FileName
                    ' A newly chosen file disables Save, so counts from an earlier file cannot
                    ' allow saving it.
                    btnSave.Enabled = False
                    excel = file.FullName
                    ' Excel 12.0 through the ACE provider reads the first row as column headers by
                    ' default. The column names used in Verify and Save, such as "Business Name",
                    ' come from that header row.
                    excelConnection = New OleDbConnection("provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excel & ";Extended Properties=Excel 12.0;")
                    dta = New OleDbDataAdapter("Select * from [Sheet1$]", excelConnection)
                    dts = New DataSet
                    ' The sheet becomes the DataSet's only table here, which is why the other
                    ' handlers read it as `Tables(0)`.
                    dta.Fill(dts, "[Sheet1$]")
                    ExcelDataSource1.FileName = dialog.FileName
                    ExcelDataSource1.Fill()
                    GridControl1.DataSource = ExcelDataSource1
                End If
            End If
        Catch ex As Exception
            ' Logs to Setting\log.txt with a step label, the message and the stack trace from its
            ' last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Brower" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Try
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            SaveFileDialog1.Title = "Import To Item"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso SaveFileDialog1.FileName.Length > 0 Then
                Dim remoteUri As String = Application.StartupPath & "\\Images\\Import_Business.xlsx "
                ' Copies the template workbook to the chosen path without a progress UI, with a
                ' 100000 ms timeout, overwriting any existing file.
                My.Computer.Network.DownloadFile(remoteUri, SaveFileDialog1.FileName, "", "", False, 100000, True)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Excel File Download" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BtnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerify.Click
        Try
            Dim Fail As Integer = 0
            Dim ok As Integer = 0
            Dim sheet As New DataTable
            Dim strrow As DataRow
            Dim db1 As New DataClasses1DataContext
            Dim s = From p In db1.Stbltates

            sheet = dts.Tables(0)

            ' Each row is counted once, as a failure at the first rule it breaks, or as a success
            ' if it passes all four. For example, 10 rows with 2 missing State give 8 successes
            ' and 2 failures.
            For Each strrow In sheet.Rows

                If strrow("Business Name").ToString() = "" Then
                    Fail = Fail + 1
                ElseIf strrow("Role").ToString() = "" Or Not (strrow("Role").ToString() = "Business" OrElse strrow("Role").ToString() = "Individual") Then
                    Fail = Fail + 1
                ElseIf strrow("Contact Persone Name").ToString() = "" Then
                    Fail = Fail + 1
                ElseIf strrow("State").ToString() = "" Then
                    Fail = Fail + 1
                Else

                    ok = ok + 1
                End If

            Next
            lblSuccess.Text = ok
            lblFail.Text = Fail

            ' Save is enabled only when no row failed. An empty sheet gives 0 and 0, which also
            ' enables it.
            If lblFail.Text > 0 Then
                btnSave.Enabled = False
            Else

                btnSave.Enabled = True

            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Verify" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim sheet As New DataTable
            sheet = dts.Tables(0)
            Dim db As New DataClasses1DataContext

            ' Each contact is submitted on its own, so rows saved before an exception stay in the
            ' database. Clear runs only after every row succeeds.
            For Each strrow As DataRow In sheet.Rows
                Dim newContact As New linqBusiness

                With newContact

                    .Business_Name = Convert.ToString(strrow("Business Name"))
                    .Role = Convert.ToString(strrow("Role"))
                    .User_Name = Convert.ToString(strrow("Contact Persone Name"))
                    .GST_Tin = Convert.ToString(strrow("GST Tin"))
                    .Adhar_No = Convert.ToString(strrow("Adhar No"))
                    .Pan_No = Convert.ToString(strrow("Pan No"))
                    .Mobile = Convert.ToString(strrow("Mobile"))
                    .State = Convert.ToString(strrow("State"))
                    .Address = Convert.ToString(strrow("Address"))
                    .Company_Code = _CompanyCode
                    ' A blank PinCode is stored as 0. Any other value must convert to an integer,
                    ' otherwise the exception stops the loop.
                    If strrow("PinCode").ToString() = "" Then
                        .PinCode = 0
                    Else
                        .PinCode = Convert.ToInt32(strrow("PinCode"))
                    End If
                    .City = Convert.ToString(strrow("City"))
                    .Email_ID = Convert.ToString(strrow("Email ID"))
                    .LandLine_No = Convert.ToString(strrow("LandLine No"))


                    ' The group lookup uses a fresh context on each row, so it queries the
                    ' database. It therefore finds a group that an earlier row created and
                    ' submitted, and a group name repeated across rows is inserted only once.
                    Dim dc As New DataClasses1DataContext
                    Dim existingGroup = (From i In dc.Tbl_BusinessGroups Where i.GroupName = Convert.ToString(strrow("Group")) And i.CompanyCode = _CompanyCode Select i).FirstOrDefault

                    If existingGroup Is Nothing Then

                        Dim newGroup As New Tbl_BusinessGroup

                        With newGroup
                            .GroupName = Convert.ToString(strrow("Group"))
                            .CompanyCode = _CompanyCode
                        End With

                        db.Tbl_BusinessGroups.InsertOnSubmit(newGroup)
                        ' The group is submitted before it is queried again, so the lookup that
                        ' follows returns the stored row and its id.
                        db.SubmitChanges()

                        Dim createdGroup = (From i In db.Tbl_BusinessGroups Where i.GroupName = Convert.ToString(strrow("Group")) And i.CompanyCode = _CompanyCode Select i).FirstOrDefault

                        ' The contact stores the group's id as a string, not the group name.
                        .Group = createdGroup.id.ToString()
                    Else
                        .Group = existingGroup.id.ToString()
                    End If

                    db.linqBusinesses.InsertOnSubmit(newContact)
                    db.SubmitChanges()

                End With
            Next
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Save" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub



    Private Sub FrmImport_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Item Load Event" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Applies Verify's four rules to the displayed cell text, so failing rows are marked as soon
    ''' as the grid loads. HighPriority lets this colouring override other row appearance settings.
    ''' </summary>
    Private Sub GridView1_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim View As GridView = DirectCast(sender, GridView)
        ' Negative row handles are not data rows, so they are skipped.
        If e.RowHandle >= 0 Then
            Dim businessName As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Business Name"))
            Dim role As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Role"))
            Dim contactPerson As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Contact Persone Name"))
            Dim state As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("State"))

            If businessName.ToString = "" Then
                ' Failing rows get a salmon-to-seashell background; passing rows keep the default
                ' style.
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf role.ToString = "" Or Not (role.ToString = "Business" OrElse role.ToString = "Individual") Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf contactPerson.ToString = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf state.ToString = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            End If
        End If
    End Sub



End Class
