' The form loads item rows from an Excel workbook, checks them against this company's stored items
' and required columns, and then inserts them as items. Browse reads Sheet1 into dts and also
' fills ExcelDataSource1 for the grid. Verify and Save both work from dts, so Browse must run
' first. Verify counts failing rows and enables Save only when the fail count is zero. RowStyle
' repeats Verify's checks to colour failing rows in the grid. Download copies a template workbook
' from the application folder.
Imports System
Imports System.Configuration
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.Data.Linq
Imports DevExpress.Office.Utils
Imports System.Data.Linq.SqlClient
Imports System.ComponentModel
Imports DevExpress.Data.Filtering
Imports System.Linq
Imports System.Xml
Imports System.Web
Public Class FrmImport_Item
    Private excelConnection As OleDbConnection
    Private excel As String
    Private dta As OleDbDataAdapter
    ''' <summary>
    ''' Set only by a successful Browse and read by Verify and Save; before any file is loaded it is
    ''' Nothing, so those handlers throw and go to their catch blocks.
    ''' </summary>
    Private dts As DataSet

    ''' <summary>
    ''' Returns the form to its no-file state, with Save off and both counts at zero; it runs on
    ''' load and after a save completes without error.
    ''' </summary>
    Private Sub Clear()
        Try
            btnSave.Enabled = False
            TextBox1.Text = ""


            ExcelDataSource1.Dispose()
            GridControl1.DataSource = Nothing
            ' The integer 0 is converted implicitly to the text "0", which Verify later compares
            ' numerically.
            lblSuccess.Text = 0
            lblFail.Text = 0

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnBrower_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrower.Click
        Try

            Dim open As New OpenFileDialog()
            open.Filter = "All files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            If open.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If open.FileName <> "" Then
                    Dim exc_file As New System.IO.FileInfo(open.FileName)

                    TextBox1.Text = open.FileName
                    ' Save is turned off again so that every newly chosen file has to pass Verify
                    ' before it can be saved.
                    btnSave.Enabled = False
                    excel = exc_file.FullName
                    ' The ACE 12.0 provider treats the first sheet row as headers by default, so
                    ' columns get names such as "Item Name" and "HSN/SAC", which the other
                    ' handlers look up by name.
                    excelConnection = New OleDbConnection("provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excel & ";Extended Properties=Excel 12.0;")
                    ' Only the worksheet named Sheet1 is read; if the workbook has no sheet by
                    ' that name, Fill throws and the error is only logged.
                    dta = New OleDbDataAdapter("Select * from [Sheet1$]", excelConnection)
                    dts = New DataSet()
                    dta.Fill(dts, "[Sheet1$]")

                    ' The grid shows the file through this separate data source, while Verify and
                    ' Save use the rows already held in dts.
                    ExcelDataSource1.FileName = open.FileName
                    ExcelDataSource1.Fill()
                    GridControl1.DataSource = ExcelDataSource1

                End If
            End If


        Catch ex As Exception
            ' Appends a blank line, a label naming the handler, the exception message and the tail
            ' of the stack trace, starting at its last lowercase "c", to Setting\log.txt under the
            ' startup folder.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Brower" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnDownload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDownload.Click

        Try
            Dim filename As String
            Dim filepath As String
            filename = "ImportToItem"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            SaveFileDialog1.Title = "Import To Item"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If SaveFileDialog1.FileName.Length > 0 Then

                    filepath = Application.StartupPath & "\\Images\\Import_Item.xlsx "
                    ' Copies the bundled template to the chosen path, with empty credentials, no
                    ' progress UI, a timeout of 100000 ms and overwrite set to True.
                    My.Computer.Network.DownloadFile(filepath, SaveFileDialog1.FileName, "", "", False, 100000, True)


                End If

            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Excel File Download" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    ''' <summary>
    ''' Each row falls into the first failing branch only, so it is counted once; a row whose name
    ''' already exists and whose HSN is also blank adds 1 to CountR, not 2.
    ''' </summary>
    Private Sub BtnVerify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnVerify.Click
        Try
            Dim CountR As Integer = 0
            Dim CountS As Integer = 0
            Dim sheet As DataTable = New DataTable
            Dim db As New NewsDBMLDataContext
            sheet = dts.Tables(0)
            For Each _nitem As DataRow In sheet.Rows
                ' Name clashes are checked only among items with the current _CompanyCode, and
                ' each row costs one database query.
                If db.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.Item_Name = _nitem("Item Name").ToString()).FirstOrDefault() IsNot Nothing Then
                    CountR += 1
                ElseIf _nitem("SKU/Barcode").ToString() <> "" AndAlso db.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.SKU_Barcode = _nitem("SKU/Barcode").ToString()).FirstOrDefault() IsNot Nothing Then
                    CountR += 1
                ElseIf _nitem("Item Name").ToString() = "" Then
                    CountR += 1

                ElseIf _nitem("Type").ToString() = "" Or _nitem("Type").ToString <> "Goods" And _nitem("Type").ToString <> "Service" Then
                    CountR += 1

                ElseIf _nitem("HSN/SAC").ToString() = "" Then
                    CountR += 1

                ElseIf _nitem("IGST").ToString() = "" Then
                    CountR += 1

                ElseIf _nitem("SGST").ToString() = "" Then
                    CountR += 1

                ElseIf _nitem("CGST").ToString() = "" Then
                    CountR += 1

                ElseIf _nitem("CESS").ToString() = "" Then
                    CountR += 1
                Else
                    CountS += 1
                End If
            Next

            lblSuccess.Text = CountS
            lblFail.Text = CountR
            ' The label text is compared numerically; "0" keeps Save enabled and any positive
            ' count disables it.
            If lblFail.Text > 0 Then
                btnSave.Enabled = False
            Else
                btnSave.Enabled = True
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Verify" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Each row is submitted on its own. An error part-way leaves the earlier rows saved, skips
    ''' Clear and is logged and shown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try

            Dim sheet As DataTable = New DataTable
            sheet = dts.Tables(0)
            Dim Maindb As New DataClasses1DataContext
            For Each _nitem As DataRow In sheet.Rows

                Dim newItem As New linqItem()
                With newItem
                    .Item_Name = Convert.ToString(_nitem("Item Name"))
                    .Type = Convert.ToString(_nitem("Type"))
                    Dim dc As New DataClasses1DataContext()
                    ' The HSN lookup uses its own context and has no company filter, so a code
                    ' stored by any company counts as existing.
                    Dim existingHsn As tblHSN = dc.tblHSNs.Where(Function(i) i.HSN_Code = Convert.ToString(_nitem("HSN/SAC"))).FirstOrDefault()
                    If existingHsn Is Nothing Then
                        Dim newHsn As New tblHSN()
                        With newHsn
                            .HSN_Code = Convert.ToString(_nitem("HSN/SAC"))
                            .Description = Convert.ToString(_nitem("HSN/SAC Detail"))
                            .IGST = Convert.ToDouble(_nitem("IGST")).ToString()
                            ' A newly created HSN record splits IGST evenly, so an IGST of 18
                            ' gives SGST 9 and CGST 9, whatever the row's own SGST and CGST
                            ' columns hold.
                            .SGST = (Convert.ToDouble(_nitem("IGST")) / 2).ToString()

                            .CGST = (Convert.ToDouble(_nitem("IGST")) / 2).ToString
                            .CESS = Convert.ToDouble(_nitem("CESS")).ToString
                            Maindb.tblHSNs.InsertOnSubmit(newHsn)
                            ' The HSN is submitted at once, so a later row with the same code
                            ' finds it through the lookup above and does not insert it again.
                            Maindb.SubmitChanges()
                        End With
                    End If
                    .HSN_SAC = Convert.ToString(_nitem("HSN/SAC"))
                    .HSN_SAC_Detail = Convert.ToString(_nitem("HSN/SAC Detail"))
                    .IGST = Convert.ToDouble(_nitem("IGST")).ToString()
                    ' The item itself keeps the SGST and CGST values from the row, unlike the HSN
                    ' record.
                    .SGST = Convert.ToDouble(_nitem("SGST")).ToString

                    .CGST = Convert.ToDouble(_nitem("CGST")).ToString
                    .CESS = Convert.ToDouble(_nitem("CESS")).ToString
                    .SKU_Barcode = Convert.ToString(_nitem("SKU/Barcode"))
                    ' Cost, Purchase Price and Discount are optional and become 0 when the cell is
                    ' blank.
                    If _nitem("Cost").ToString() = "" Then
                        .Cost = 0.00
                    Else
                        .Cost = Convert.ToDouble(_nitem("Cost")).ToString()
                    End If

                    .Selling_Price = Convert.ToDouble(_nitem("Selling Price")).ToString()
                    If _nitem("Purchase Price").ToString() = "" Then
                        .Purchase_Price = 0.00
                    Else
                        .Purchase_Price = Convert.ToDouble(_nitem("Purchase Price"))
                    End If

                    .Measure = _nitem("Measure").ToString()
                    If _nitem("Discount").ToString() = "" Then
                        .Discount = 0.00
                    Else
                        .Discount = Convert.ToDouble(_nitem("Discount"))
                    End If
                    .Status = True
                    ' AskWeight is False only for a blank cell or the text "0"; any other text,
                    ' such as "1" or "no", sets it True.
                    If _nitem("AskWeight").ToString() = "" Or _nitem("AskWeight").ToString() = "0" Then
                        .AskWeight = False
                    Else
                        .AskWeight = True
                    End If
                    Dim ms As New MemoryStream()
                    ' The icon is chosen by the first character of the trimmed name, so "Apple"
                    ' uses Icons\A.png. A file must exist for every first character that
                    ' appears.
                    Dim p As String = Application.StartupPath & "\\Icons\\" & Convert.ToString(_nitem("Item Name")).Trim().Substring(0, 1) & ".png"
                    Dim img As Image = Image.FromFile((p))
                    ' The loaded icon is re-encoded as PNG into memory, so the stored bytes do not
                    ' depend on the file staying on disk.
                    img.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                    Dim photo As Byte() = ms.ToArray()
                    .Image = New System.Data.Linq.Binary(photo)

                    ' A blank Group cell leaves the item's Group unset.
                    If Convert.ToString(_nitem("Group")) <> "" Then
                        Dim existingGroup As Tbl_ItemGroup = dc.Tbl_ItemGroups.Where(Function(i) i.GroupName = Convert.ToString(_nitem("Group")).ToString() And i.CompanyCode = _CompanyCode).FirstOrDefault()
                        If existingGroup Is Nothing Then
                            Dim newGroup As New Tbl_ItemGroup()
                            With newGroup
                                .GroupName = Convert.ToString(_nitem("Group"))
                                .CompanyCode = _CompanyCode
                            End With
                            ' The new group is submitted through Maindb so that the database
                            ' assigns its id; it is then read back through dc to get that id.
                            Maindb.Tbl_ItemGroups.InsertOnSubmit(newGroup)
                            Maindb.SubmitChanges()
                            Dim createdGroup As Tbl_ItemGroup = dc.Tbl_ItemGroups.Where(Function(i) i.GroupName = Convert.ToString(_nitem("Group")).ToString() And i.CompanyCode = _CompanyCode).FirstOrDefault()
                            ' The group is linked by storing its id as text.
                            .Group = createdGroup.id.ToString
                        Else
                            .Group = existingGroup.id.ToString
                        End If
                    End If
                    .Company_Code = _CompanyCode
                    Maindb.linqItems.InsertOnSubmit(newItem)
                    ' Each item is submitted on its own, right after its HSN and group records.
                    Maindb.SubmitChanges()
                End With
            Next
            ' Clear runs only when every row has been inserted.
            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Save" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub

    Private Sub FrmImport_Item_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Try
            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Item Load Event" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Runs each time a grid row is painted, and every call opens a context and may run two
    ''' queries, so the database work grows with each redraw.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim View As GridView = CType(sender, GridView)
        ' Negative handles belong to special rows, such as group or new-item rows, and are left
        ' unstyled.
        If e.RowHandle >= 0 Then
            ' The grid's display text is used, so the checks see the values as formatted in the
            ' grid.
            Dim itemName As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Item Name"))
            Dim sku As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("SKU/Barcode"))
            Dim db As New NewsDBMLDataContext
            ' These are the same per-company name and non-blank SKU clash checks that Verify uses.
            If db.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.Item_Name = itemName).FirstOrDefault() IsNot Nothing Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            Else
                If sku <> "" Then
                    If db.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.SKU_Barcode = sku).FirstOrDefault() IsNot Nothing Then
                        e.Appearance.BackColor = Color.Salmon
                        e.Appearance.BackColor2 = Color.SeaShell
                        e.HighPriority = True
                    End If
                End If

            End If
            ' The field checks below run even after a clash has been found; both chains set the
            ' same colours, so a row is highlighted if either one fails.
            Dim nametype As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Type"))
            Dim namehsn As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("HSN/SAC"))
            Dim nameigst As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("IGST"))
            Dim namesgst As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("SGST"))
            Dim namecgst As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("CGST"))
            Dim namecess As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("CESS"))
            If itemName.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf nametype.ToString() = "" Or nametype.ToString() <> "Goods" And nametype.ToString() <> "Service" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                ' HighPriority lets this appearance override other row styling, such as selection
                ' or focus colours.
                e.HighPriority = True

            ElseIf namehsn.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf nameigst.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf namesgst.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf namecgst.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf namecess.ToString() = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            End If
        End If
    End Sub
End Class
