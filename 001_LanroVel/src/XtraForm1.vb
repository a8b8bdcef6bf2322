Imports System.Data.SqlClient
Public Class XtraForm1
    ''' <summary>
    ''' Removes the x86 Release build folder from the startup path, so a run from there points at
    ''' the project folder; other paths stay unchanged.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString
    ''' <summary>
    ''' Loads every item group and adds one button per group, labelled with its group name, to
    ''' FlowLayoutPanel1; any error shows in a message box instead of being thrown.
    ''' </summary>
    Public Sub FillUrl()
        Try
            Dim x As Integer = 20
            Dim y As Integer = 10


            Dim Dt As New DataTable
            ' The Using blocks close the connection once the table is filled, before any button is
            ' made.
            Using Cn As New SqlConnection(con)
            Cn.Open()
            Using Cmd As New SqlCommand("SELECT [id],[Group Name],[Company Code] FROM [dbo].[Item Group]", Cn)
            Using Da As New Data.SqlClient.SqlDataAdapter(Cmd)
                Da.Fill(Dt)
            End Using
            End Using
            End Using

            For Each dr As DataRow In Dt.Rows
                Dim ButtonOne As New DevExpress.XtraEditors.SimpleButton
                Me.Controls.Add(ButtonOne)
                ' Convert.ToString turns a DBNull group name into an empty label instead of
                ' throwing.
                ButtonOne.Text = Convert.ToString(dr.Item("Group Name"))
                ButtonOne.Size = New System.Drawing.Size(46, 20)
                ButtonOne.Location = New System.Drawing.Point(x, y)
                Me.FlowLayoutPanel1.Controls.Add(ButtonOne)
                ' x moves on 50 per button, 46 wide plus a 4 gap, so the third button gets x =
                ' 120.
                x = x + 50
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub XtraForm1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' If this fill throws, FillUrl still runs, since it sits after the Try.
            ' ClearBeforeFill replaces earlier rows.
            Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, 2151)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Each call adds a fresh set of buttons, since existing ones are never cleared.
        FillUrl()
    End Sub

End Class
