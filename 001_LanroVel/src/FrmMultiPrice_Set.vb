' Lets the user set per-item prices for one master category of the current company. The
' constructor loads the company's Item table, and the Load handler merges it with any stored
' Multi_PriceMaster rows into dtDetail, the table the grid edits. While rows are edited, grid
' events recompute Per and Different from Price and Selling Price. The save button updates rows
' that already have an ID through SQL, inserts new priced rows through LINQ to SQL, and then
' closes the form.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient

Public Class FrmMultiPrice_Set

    ''' <summary>
    ''' Category id received by the constructor; Load filters on it and stamps it into every row's
    ''' Category_ID.
    ''' </summary>
    Dim G_CID As Integer = 0
    ''' <summary>
    ''' Schema of dtDetail. Load fills it with positional Rows.Add calls, so column order must match
    ''' those calls, and the save reads the columns back by these exact names, including
    ''' "Compny_ID".
    ''' </summary>
    Public Function PayDetailTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Item_ID", GetType(Integer))
        dt.Columns.Add("Description", GetType(String))
        dt.Columns.Add("Type", GetType(String))
        dt.Columns.Add("HSN/SAC", GetType(String))
        dt.Columns.Add("Category_ID", GetType(Integer))
        dt.Columns.Add("Category_Name", GetType(String))
        dt.Columns.Add("Price", GetType(Double))
        dt.Columns.Add("Compny_ID", GetType(Integer))
        dt.Columns.Add("Selling Price", GetType(Double))
        dt.Columns.Add("Sell Include Tax", GetType(Boolean))
        dt.Columns.Add("Different", GetType(Double))
        dt.Columns.Add("Per", GetType(Double))
        Return dt
    End Function
    Dim dtDetail As New DataTable
    Dim appFolder As String = Application.StartupPath().Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Read once when the form is created; Load and every save step open their own connections with
    ''' it.
    ''' </summary>
    Dim con As String = GblConectionString
    Dim conn As New SqlConnection
    Dim comm As New SqlCommand
    Public Sub New(ByVal C_ID As Integer)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True

        Me.MaximizeBox = True
        ' This call is required by the designer.
        InitializeComponent()
        ' Must be set before Load fires, because Load queries by it.
        G_CID = C_ID
        ' Add any initialization after the InitializeComponent() call.
        CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        ' Load runs after this constructor, so G_CID and the Item table are already in place.
        AddHandler Me.Load, AddressOf FrmMultiPrice_Set_Load
    End Sub

    ''' <summary>
    ''' Fills dtDetail with one row per item of the company for category G_CID: the stored
    ''' Multi_PriceMaster row where there is one, otherwise a new row (ID 0, Price 0) at the item's
    ''' selling price, which the save inserts once a price is given.
    ''' </summary>
    Private Sub FrmMultiPrice_Set_Load(ByVal sender As Object, ByVal e As EventArgs)
        dtDetail = PayDetailTable()
        Dim CategoryName As String
        Using cn As New SqlConnection(con)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT [Master Category] FROM [dbo].[Master Category] WHERE [id] = @id", cn)
            cmd.Parameters.AddWithValue("@id", G_CID)
            ' A category id with no matching row gives an empty name, which is used only for items
            ' without a stored price row.
            CategoryName = Convert.ToString(cmd.ExecuteScalar())
        End Using
        Dim db As New DataClasses1DataContext
        ' All stored rows for the category and company are fetched in one query and matched per
        ' item in memory.
        Dim Stored = (From i In db.Multi_PriceMasters Where i.Category_ID = G_CID And i.Company_Code = _CompanyCode Select i).ToList
        For Each item As DataRow In DrateNex_OfficeDataSet.Item.Rows
            Dim ItemID As Integer = item("id")
            ' If an item has more than one stored row, only the first is shown and saved.
            Dim m As Multi_PriceMaster = Stored.FirstOrDefault(Function(x) x.Item = ItemID)
            If m IsNot Nothing Then
                ' Stored rows keep their saved description, type and HSN/SAC rather than the
                ' item's current values.
                dtDetail.Rows.Add(m.ID, ItemID, m.Description, m.Type, m.HSN_SAC, G_CID, m.Category_Name, Convert.ToDouble(m.Price), _CompanyCode, Convert.ToDouble(m.SellingPrice), Convert.ToBoolean(m.SellIncludeTax), Convert.ToDouble(m.Different), Convert.ToDouble(m.Per))
            Else
                ' Val yields 0 for empty or non-numeric text.
                Dim Selling As Double = Val(item("Selling Price").ToString)
                ' Per 0 and Different equal to Selling agree with Price 0, since Different is
                ' Selling minus Price; a null tax flag becomes False.
                dtDetail.Rows.Add(0, ItemID, item("Description").ToString, item("Type").ToString, item("HSN/SAC").ToString, G_CID, CategoryName, 0.0, _CompanyCode, Selling, Convert.ToBoolean(IIf(IsDBNull(item("Sell Include Tax")), False, item("Sell Include Tax"))), Selling, 0.0)
            End If
        Next
        GridControl1.DataSource = dtDetail
    End Sub

    ''' <summary>
    ''' Commits the derived figures for the row being left.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        ' Checking for zero first avoids dividing by a zero Selling Price.
        If GetRowValue(GridView1, colSellingPrice) = 0 Then

            ' Price 50 with Selling 0 gives Per 0 and Different -50, then Price is cleared, so a
            ' new row (ID 0) is skipped by the save's "Price <> 0" filter.
            SetRowValue(GridView1, colPer, 0)
            SetRowValue(GridView1, colDifferent, 0 - GetRowValue(GridView1, colPrice))
            SetRowValue(GridView1, colPrice, 0)
        Else

            ' Per must be set before Price is rebuilt from it. For example, Price 80 and Selling
            ' 100 give Per 80 and Different 20, and Price becomes 80 × 100 / 100 = 80 again.
            SetRowValue(GridView1, colPer, ((GetRowValue(GridView1, colPrice) / (GetRowValue(GridView1, colSellingPrice))) * 100))
            SetRowValue(GridView1, colDifferent, (GetRowValue(GridView1, colSellingPrice) - GetRowValue(GridView1, colPrice)))
            SetRowValue(GridView1, colPrice, ((GetRowValue(GridView1, colPer) * GetRowValue(GridView1, colSellingPrice)) / 100))
        End If
        GridView1.BestFitColumns()
        ' Pushes the edited values into dtDetail, which is the table the save reads.
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Same calculation as BeforeLeaveRow, so the figures refresh on every cell move, except that
    ''' Price is kept here while Selling Price is zero; keep both blocks otherwise in step.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged


        ' Price 50 with Selling 0 gives Per 0 and Different -50, and Price stays 50.
        If GetRowValue(GridView1, colSellingPrice) = 0 Then
            SetRowValue(GridView1, colPer, 0)
            SetRowValue(GridView1, colDifferent, 0 - GetRowValue(GridView1, colPrice))
        Else

            SetRowValue(GridView1, colPer, ((GetRowValue(GridView1, colPrice) / (GetRowValue(GridView1, colSellingPrice))) * 100))
            SetRowValue(GridView1, colDifferent, (GetRowValue(GridView1, colSellingPrice) - GetRowValue(GridView1, colPrice)))
            SetRowValue(GridView1, colPrice, ((GetRowValue(GridView1, colPer) * GetRowValue(GridView1, colSellingPrice)) / 100))
        End If

        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Reapplies display formats whenever the row count changes; the type is matched by its full
    ''' name string.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            ' Double columns show two decimals and get a footer sum.
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If

        Next
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try

            ' Filtering a copy leaves the grid's view of dtDetail untouched.
            Dim Updatedt As DataTable = dtDetail.Copy()
            ' Non-zero IDs are rows loaded from Multi_PriceMaster, so they are updated rather than
            ' inserted.
            Updatedt.DefaultView.RowFilter = "ID <> 0"
            Updatedt = Updatedt.DefaultView.ToTable()
            Dim db As New DataClasses1DataContext

            Dim includeTax As Integer
            For Each row1 As DataRow In Updatedt.Rows
                ' The Boolean goes through its text form and is sent as 1 or 0.
                If CBool(row1("Sell Include Tax").ToString()) = True Then
                    includeTax = 1
                Else
                    includeTax = 0
                End If
                ' Each row opens and closes its own connection.
                Using conn As New SqlConnection(con)
                conn.Open()
                Dim updateSql As String = "UPDATE [dbo].[Multi_PriceMaster] SET [Selling Price] = @SellingPrice" & _
                    ",[Sell Include Tax] = @SellIncludeTax" & _
                        ",[Price] = @Price" & _
                        ", [Different] = @Different" & _
                    ",[Per] = @Per" & _
                                " WHERE [ID] = @ID"
                Dim cmd1 As New SqlCommand(updateSql, conn)
                cmd1.Parameters.AddWithValue("@SellingPrice", row1("Selling Price"))
                cmd1.Parameters.AddWithValue("@SellIncludeTax", includeTax)
                cmd1.Parameters.AddWithValue("@Price", row1("Price"))
                cmd1.Parameters.AddWithValue("@Different", row1("Different"))
                cmd1.Parameters.AddWithValue("@Per", row1("Per"))
                cmd1.Parameters.AddWithValue("@ID", Convert.ToInt32(row1("ID").ToString()))
                cmd1.ExecuteNonQuery()
                conn.Close()
                End Using
            Next
            Dim InsertDT As DataTable = dtDetail.Copy()
            ' Unpriced new rows (ID 0, Price 0) are items the user never priced, so they are not
            ' stored.
            InsertDT.DefaultView.RowFilter = "ID = 0 and Price <>0"
            InsertDT = InsertDT.DefaultView.ToTable()
            For Each row2 As DataRow In InsertDT.Rows
                Dim db1 As New Multi_PriceMaster With _
                    {
                    .Item = CInt(row2("Item_ID").ToString()),
                    .Description = row2("Description").ToString(),
                    .Type = row2("Type").ToString(),
                    .HSN_SAC = row2("HSN/SAC").ToString(),
                    .Category_ID = CInt(row2("Category_ID").ToString()),
                    .Category_Name = row2("Category_Name").ToString(),
                    .Company_Code = CInt(row2("Compny_ID").ToString()),
                    .SellIncludeTax = CBool(row2("Sell Include Tax").ToString()),
                    .SellingPrice = CDbl(row2("Selling Price").ToString()),
                    .Price = CDbl(row2("Price").ToString()),
                    .Different = CDbl(row2("Different").ToString()),
                    .Per = CDbl(row2("Per").ToString())
                    }

                db.Multi_PriceMasters.InsertOnSubmit(db1)
                ' Each insert is submitted on its own, so if a later row fails, the updates and
                ' inserts before it remain saved.
                db.SubmitChanges()

            Next
            ' Closing happens only after every update and insert has succeeded; on an exception
            ' the form stays open with its edits.
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Closes without saving, so edits to dtDetail are dropped.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
