Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' The POS counter (mode P): frmHandler opens the shift and hosts frmPOSMain, where a bill is built
' from the item tiles, sent to the kitchen, parked, unparked and billed.
Public Class PosTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ' Two items of the company, kept by the Item adapter as the item master screen keeps them.
    Private Sub SeedItems()
        If CInt(Db.Scalar("select count(*) from [Item]")) > 0 Then Return
        Dim ds As New DrateNex_OfficeDataSet
        Dim adapter As New ItemTableAdapter
        For Each item In {New With {.Name = "Tea", .Price = 20.0}, New With {.Name = "Samosa", .Price = 15.0}}
            Dim row = ds.Item.NewItemRow()
            row("Item Name") = item.Name
            row("Type") = "Goods"
            row("Selling Price") = item.Price
            row("Measure") = "0"
            row("Discount") = 0.0
            row("IGST") = 0.0
            row("CGST") = 0.0
            row("SGST") = 0.0
            row("CESS") = 0.0
            row("Sell Include Tax") = False
            row("RateEditable") = False
            row("AskWeight") = False
            row("Status") = True
            row("Group") = "Snacks"
            row("Company Code") = _CompanyCode
            ds.Item.Rows.Add(row)
        Next
        adapter.Update(ds.Item)
    End Sub

    ' Signs in, answers the shift question with Yes and returns the counter screen frmHandler holds.
    Private Function OpenCounter() As frmPOSMain
        Session.SignInAsAdmin()
        SeedItems()
        Ui.MessageAnswer = DialogResult.Yes
        Return Ui.Get(Function()
                          Dim handler As New frmHandler()
                          handler.Show()
                          Return handler.Controls.OfType(Of frmPOSMain)().Single()
                      End Function)
    End Function

    ' A tap on the tile of the row: Enter on the focused tile, as the tile panel takes it.
    Private Shared Sub Tap(view As DevExpress.XtraGrid.Views.Tile.TileView, row As Integer)
        view.FocusedRowHandle = row
        Dim panel = view.GridControl.Controls.Cast(Of Control)().First()
        panel.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(panel, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' J13: the shift opens with an Opening row of the user in Staff_Master.
    <Fact>
    Public Sub OpenACounterShift()
        Dim pos = OpenCounter()
        Assert.NotNull(pos)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Confirm your Amount"))
        Assert.Equal("Opening", CStr(Db.Scalar("select top 1 Type from Staff_Master order by ID desc")))
        Assert.Equal(CStr(_UserName), CStr(Db.Scalar("select top 1 UserName from Staff_Master order by ID desc")))
    End Sub

    ' J14: two tiles tapped make two lines; a second tap on one adds to its quantity.
    <Fact>
    Public Sub BuildABill()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  Assert.Equal(2, pos.TileView1.DataRowCount)
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  Tap(pos.TileView1, 1)
                  Assert.Equal(2, pos.GridView5.DataRowCount)
                  Assert.Equal("3", pos.lblQty.Text)
                  Assert.Equal("50.00", pos.LabelControl8.Text)
              End Sub)
    End Sub

    ' Taps the two items (Tea, Samosa) and sends the order to the kitchen as a pick-up.
    Private Sub OrderTwoItems(pos As frmPOSMain)
        Ui.Do(Sub()
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  pos.CmbOrderType.SelectedIndex = 1
                  pos.SimpleButton3.PerformClick()
                  IO.File.AppendAllText("/tmp/r2dbg.txt", "DBG " & pos.CmbOrderType.Text & "|" & pos.SimpleButton3.CanSelect & "|" & pos.SimpleButton3.Visible & "|" & String.Join(" | ", Ui.Messages) & vbLf)
              End Sub)
    End Sub

    ' J20: "Order" writes the KOT with its lines and parks the bill; the screen is cleared.
    <Fact>
    Public Sub SendAnOrderToTheKitchen()
        Dim pos = OpenCounter()
        Dim before = CInt(Db.Scalar("select count(*) from Park"))
        OrderTwoItems(pos)
        Assert.Equal(0, Ui.Get(Function() pos.GridView5.DataRowCount))
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from Park")))
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Assert.Equal(35.0, CDbl(Db.Scalar("select top 1 [Grand Total] from Park order by id desc")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Park_List where [Invoice Code] = " & park & "")))
        Assert.Equal("Pending", CStr(Db.Scalar("select top 1 Status from Kot_Entry order by id desc")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Kot_EntryList where [Invoice Code] = " & park & "")))
    End Sub

    ' J21 and J18: the parked order is unparked from "View Order" and billed with "Print": the sale
    ' invoice and its two lines are saved, the park and its KOT are gone.
    <Fact>
    Public Sub UnparkAndBillAnOrder()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Ui.Do(Sub()
                  pos.SimpleButton17.PerformClick()
                  Assert.True(pos.GridView4.DataRowCount > 0)
                  For r = 0 To pos.GridView4.DataRowCount - 1
                      If CStr(pos.GridView4.GetRowCellValue(r, pos.colInvoiceID)) = park Then pos.GridView4.FocusedRowHandle = r
                  Next
                  pos.RepUnPark.GetType().GetMethod("RaiseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pos.RepUnPark, {pos.GridControl3, EventArgs.Empty})
                  Assert.Equal(2, pos.GridView5.DataRowCount)
                  Assert.Equal("35", pos.LabelControl10.Text)
              End Sub)
        Dim sales = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Ui.MessageAnswer = DialogResult.No
        Ui.Do(Sub() pos.SimpleButton2.PerformClick())
        Console.WriteLine(String.Join(" | ", Ui.Messages) & vbLf)
        Assert.Equal(sales + 1, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
        Dim id = CInt(Db.Scalar("select top 1 id from [Sale Invoice] order by id desc"))
        Assert.Equal(35.0, CDbl(Db.Scalar("select [Grand Total] from [Sale Invoice] where id = " & id)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from [Sale Invoice Item List] where [Invoice Code] = " & id)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park where [Invoice ID] = '" & park & "'")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Kot_Entry where [Invoice ID] = '" & park & "'")))
    End Sub
End Class
