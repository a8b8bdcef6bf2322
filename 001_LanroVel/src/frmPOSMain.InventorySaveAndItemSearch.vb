Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Holds the name of the item group pressed in TileView2.
    ''' </summary>
    Class dr
        Public boh As String
    End Class

    ''' <summary>
    ''' Takes the sold quantities of the bill out of stock: one inventory ledger row per line.
    ''' </summary>
    Sub saveinventory()
        saveinventory(GridView5, colItem, colQuantity, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub

    ''' <summary>
    ''' Writes a "Sale" ledger row for each line of the bill grid whose item already has a ledger:
    ''' the available quantity falls by the line's quantity. The document number is the one the
    ''' staff and payment rows get.
    ''' </summary>
    Friend Shared Sub saveinventory(GridView5 As GridView, colItem As GridColumn, colQuantity As GridColumn, Invoice_ID As Integer, s As StringBuilder, SaleInvoiceBindingSource As BindingSource)
        Dim _DB As New NewsDBMLDataContext
        For i As Integer = 0 To GridView5.DataRowCount - 1
            Dim TempItem As Integer = Val(GridView5.GetRowCellValue(i, colItem))
            Dim TempQuantity As Double = Val(GridView5.GetRowCellValue(i, colQuantity))
            Dim a = (From ii In _DB.tblinventoryledgers Where ii.Item = TempItem Order By ii.id Descending Select ii).FirstOrDefault
            If Not a Is Nothing Then
                Dim _Ledger As New tblinventoryledger
                With _Ledger
                    .Sold = Convert.ToInt32(TempQuantity)
                    .Available = Convert.ToInt32(a.Available) - Convert.ToInt32(TempQuantity)
                    .Date = Now
                    .Note = "<color=gray>" & Convert.ToInt32(TempQuantity).ToString & " Item Sold"
                    .Type = "Sale"
                    If Invoice_ID.ToString() = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", Invoice_ID.ToString() + 1)
                    End If
                    .Item = TempItem
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                _DB.tblinventoryledgers.InsertOnSubmit(_Ledger)
                _DB.SubmitChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enter in the item search of layout 1 adds the found item, as a tap on its tile does.
    ''' </summary>
    Public Sub jigar()
        jigar(TileView1, GridLookUpEdit1, Sub() TileView1_ItemClick(Nothing, Nothing), TextEdit2)
    End Sub

    ''' <summary>
    ''' Enter in the item search of layout 2 adds the found item, as a tap on its tile does.
    ''' </summary>
    Public Sub jigar1()
        jigar(TileView3, GridLookUpEdit1, Sub() TileView3_ItemClick(Nothing, Nothing), TextEdit2)
    End Sub

    ''' <summary>
    ''' Filters the tiles to the item picked in the search lookup, adds it through the tile click
    ''' and puts the tiles' filter back, as jigar2 and jigar3 do for layouts 3 and 4.
    ''' </summary>
    Friend Shared Sub jigar(TileView1 As TileView, GridLookUpEdit1 As GridLookUpEdit, TileView1_ItemClick As Action, TextEdit2 As TextEdit)
        Dim currentfilter As String = TileView1.ActiveFilterString
        TileView1.ActiveFilterString = "[id] = " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString

        If TileView1.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView1_ItemClick()
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If

        TileView1.ActiveFilterString = currentfilter
    End Sub

    ''' <summary>
    ''' Leaving the item tiles commits the bill grid's current row and refreshes the totals.
    ''' </summary>
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        GridView5.UpdateCurrentRow()
        rr()
    End Sub

End Class
