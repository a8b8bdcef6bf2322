' Loads a staff report into a grid and builds a side navigation bar whose three groups let the
' user group or sort the grid by a clicked column. On load, the grid is configured first, then the
' navigation items are built from the grid's columns, and then the data source is filled for the
' current company and user. Clicking a link applies an action chosen by the caption of the active
' group.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Public Class StaffMasterRpt_Pos

    ''' <summary>
    ''' Prefixes the connection string with an MSSqlServer provider tag. It passes the company code
    ''' and user name as the first two parameters of the first query before filling.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource2.Queries(0).Parameters(1).Value = GlobalModule._UserName
        SqlDataSource2.Fill()
    End Sub


    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Task.Run immediately hands the work back through Invoke, so grid setup, nav bar building
        ' and filling all run on the UI thread.
        Task.Run(
            Sub()
                Invoke(Sub()
                           Try
                               GlobalModule.GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                               ApplyingNavBars()
                               refresh()
                           Catch ex As Exception
                               ' Any load failure is appended to a log file instead of being
                               ' shown. The Finally block still stops the animation, on success or
                               ' failure.
                               IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "STAFF REPORT LOAD" & Environment.NewLine & ex.ToString)
                           Finally
                               StopAnimation()
                           End Try
                       End Sub)
            End Sub)
    End Sub


    Private Sub ApplyingNavBars()
        Dim GroupNavBar As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        GroupNavBar.Caption = "Group"
        GroupNavBar.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim SortAToZNavBarGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortAToZNavBarGroup.Caption = "Sort (A-Z)"
        SortAToZNavBarGroup.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim SortZToANavBarGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortZToANavBarGroup.Caption = "Sort (Z-A)"
        SortZToANavBarGroup.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim NavbarItem As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add
            NavbarItem.Caption = col.FieldName
            ' Date columns are told apart only by their type name, and they get a time icon.
            If col.ColumnType.ToString = "System.DateTime" Then NavbarItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            ' Only the ID and company code columns are left out of the three groups.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    SortAToZNavBarGroup.ItemLinks.Add(NavbarItem)
                    SortZToANavBarGroup.ItemLinks.Add(NavbarItem)
                    GroupNavBar.ItemLinks.Add(NavbarItem)
            End Select
        Next
        NavBarControl1.Groups.Add(GroupNavBar)
        NavBarControl1.Groups.Add(SortAToZNavBarGroup)
        NavBarControl1.Groups.Add(SortZToANavBarGroup)
    End Sub


    ''' <summary>
    ''' The captions compared here must match the group captions set in ApplyingNavBars. The link
    ''' caption is a column FieldName, so it selects that column.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' Index 0 makes the clicked column the first grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

End Class
