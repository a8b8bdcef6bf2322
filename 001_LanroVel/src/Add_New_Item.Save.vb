' Saves the item entry form and, for new items when CheckEdit3 is checked, an opening stock
' record. The click handler rejects a duplicate item name or barcode within the current company,
' runs the validation providers, then calls save. save writes the HSN tax fields back, stores an
' item image, updates the Item table, and then either closes or adds an inventory row plus an
' opening ledger entry for the newest item. Load fills the lookup tables, and picking an HSN code
' copies its columns into the tax text boxes that save later writes back.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.Images
Imports System.Linq
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    Sub save()
        ' Limits the HSN rows to the one whose code matches the entered text; doubling single
        ' quotes keeps them inside the filter literal, e.g. O'K becomes O''K.
        HSNBindingSource.Filter = "HSN_Code='" & Replace(TextEdit2.Text, "'", "''") & "'"
        Try
            ' Any exception here, such as no matching HSN row, only shows a warning; the item save
            ' below still runs.
            If Not IsDBNull(TextEdit2.EditValue) Then
                SetCurrentRowValueViaBinding(HSNBindingSource, "Description", TextEdit3.Text)

                SetCurrentRowValueViaBinding(HSNBindingSource, "IGST", IGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "SGST", SGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "CGST", CGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "CESS", CESSTextEdit.Text)

                Validate()
                HSNBindingSource.EndEdit()
                HSNTableAdapter.Update(DrateNex_OfficeDataSet.HSN)

            End If
        Catch ex As Exception
            Msg("Attenstion! Keep in mind that you've not specified Taxation Law." & vbNewLine & ex.Message)
        End Try


        Dim Exists As Boolean = False
        ' With no picture, the icon file named after the name's first non-space character is used,
        ' e.g. "  blue pen" gives "bluepen" and then Icons\b.png; this needs a non-blank name.
        If PictureEdit1.Image Is Nothing Then
            Dim pic As Image
            Dim memoryStream2 As New System.IO.MemoryStream()
            Dim path2 As String = Application.StartupPath & "\\Icons\\" & Replace(TextEdit1.Text.Trim, " ", "").Substring(0, 1) & ".png"
            pic = Image.FromFile(path2)
            ' Re-encoding as PNG into memory gives the bytes for the Image column; disposing pic
            ' releases the icon file.
            pic.Save(memoryStream2, ImageFormat.Png)
            pic.Dispose()
            Dim arrImage2 As Byte() = memoryStream2.ToArray()
            SetCurrentRowValueViaBinding(ItemBindingSource, "Image", arrImage2)

        Else
            Dim chosenImage As Image
            chosenImage = PictureEdit1.Image
            Dim memoryStream As New System.IO.MemoryStream()
            chosenImage.Save(memoryStream, ImageFormat.Png)
            Dim arrImage As Byte() = memoryStream.ToArray()

            ' Codes 65 to 90 are A to Z; the chosen picture is compared with each letter icon and
            ' the loop stops at the first match.
            For x = 65 To 90
                Dim path As String = Application.StartupPath & "\\Icons\\" & Convert.ToChar(x) & ".png"
                Dim letterIcon As Image = Image.FromFile(path)
                Exists = AreSameImage(chosenImage, letterIcon)
                letterIcon.Dispose()
                If Exists Then
                    Exit For
                End If
            Next
        End If


        ' A picture equal to any letter icon is replaced by the icon for the current name's first
        ' letter.
        If Exists Then
            Dim pic As Image
            Dim memoryStream2 As New System.IO.MemoryStream()
            Dim path2 As String = Application.StartupPath & "\\Icons\\" & Replace(TextEdit1.Text.Trim, " ", "").Substring(0, 1) & ".png"
            pic = Image.FromFile(path2)
            pic.Save(memoryStream2, ImageFormat.Png)
            pic.Dispose()
            Dim arrImage2 As Byte() = memoryStream2.ToArray()
            SetCurrentRowValueViaBinding(ItemBindingSource, "Image", arrImage2)
        End If

        ' The company code is stamped on the row before it is committed.
        SetCurrentRowValueViaBinding(ItemBindingSource, "Company Code", _CompanyCode)
        Try
            Validate()
            ItemBindingSource.EndEdit()
            ItemTableAdapter.Update(DrateNex_OfficeDataSet.Item)
            ' After the Item save the form closes for every edit and for a new item with
            ' CheckEdit3 unchecked; only a new item with CheckEdit3 checked goes on to the
            ' inventory step.
            If formMode = Mode.NewRow And CheckEdit3.Checked = False Then
                Me.Close()
                Exit Sub
            ElseIf formMode = Mode.EditRow Then
                Me.Close()
                Exit Sub
            End If
        Catch exp As Exception
            ' If the Item update fails, the form stays open and no inventory or ledger row is
            ' written.
            ErrorMessage(exp)
            Exit Sub
        End Try


        Try
            Dim db As New NewsDBMLDataContext
            ' The item with the highest id in this company is taken as the one just inserted;
            ' First throws when none exists, which the Catch below handles.
            Dim lastItem = (From i In db.Itemslinqtables Where i.Company_Code = _CompanyCode And i.Company_Code = _CompanyCode Order By i.id Descending).First()


            TblInventoryBindingSource.AddNew()
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Item", lastItem.id)
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Warn Quantity", Val(TextEdit5.Text))
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "ReOrder Quantity", Val(TextEdit6.Text))
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Notify", CheckEdit4.EditValue)

            ' Index 0 stores the quantity as entered; any other index negates it, e.g. 5 becomes
            ' -5.
            If ComboBoxEdit1.SelectedIndex = 0 Then
                SetCurrentRowValueViaBinding(TblInventoryBindingSource, "CreditDebit", SpinEdit1.EditValue)
            Else
                SetCurrentRowValueViaBinding(TblInventoryBindingSource, "CreditDebit", -SpinEdit1.EditValue)
            End If

            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Company Code", _CompanyCode)

            Validate()
            TblInventoryBindingSource.EndEdit()
            TblInventoryTableAdapter.Update(DrateNex_OfficeDataSet.tblInventory)
            ' The ledger entry is written only after the inventory row is saved and uses the same
            ' item id; on any failure the form closes before the error is shown.
            SaveLedgerByLINQ(lastItem.id)
            Me.Close()
        Catch ex As Exception
            Me.Close()
            ErrorMessage(ex)

        End Try


    End Sub
    ''' <summary>
    ''' Inserts one opening ledger row through its own data context and submits it at once. Index 0
    ''' sets Purchased and Available to the quantity; otherwise Sold gets the quantity and Available
    ''' its negative.
    ''' </summary>
    Sub SaveLedgerByLINQ(id As Integer)
        Using db As New NewsDBMLDataContext
            Dim ledger As New tblinventoryledger
            With ledger
                If ComboBoxEdit1.SelectedIndex = 0 Then
                    .Purchased = Convert.ToInt32(SpinEdit1.EditValue)
                    .Available = Convert.ToInt32(SpinEdit1.EditValue)
                Else
                    .Sold = Convert.ToInt32(SpinEdit1.EditValue)
                    .Available = Convert.ToInt32(-SpinEdit1.EditValue)
                End If
                .Date = Now
                .Type = "Opening"
                .Doc_No = "Not available"
                .Item = id
            End With
            db.tblinventoryledgers.InsertOnSubmit(ledger)
            db.SubmitChanges()
        End Using
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' New items are checked against every item of the company; the name must differ exactly
        ' from existing names.
        If formMode = Mode.NewRow Then
            Dim GetMsg As String = ""
            Dim Result As Boolean = True
            Dim db As New DataClasses1DataContext
            Dim CheckItemName = (From i In db.linqItems Where i.Item_Name = TextEdit1.Text And i.Company_Code = _CompanyCode).FirstOrDefault()
            If CheckItemName IsNot Nothing Then
                Result = False
                GetMsg = "Item already existed!" & vbNewLine
                TextEdit1.Focus()
            End If

            ' The barcode is checked only when entered; both messages accumulate, and focus stays
            ' on the first failing field because Result is tested before it is cleared.
            If TextEdit4.Text <> "" Then
                Dim CheckItemBarCode = (From i In db.linqItems Where i.SKU_Barcode = TextEdit4.Text And i.Company_Code = _CompanyCode).FirstOrDefault()
                If CheckItemBarCode IsNot Nothing Then
                    GetMsg = GetMsg & "BarCode already existed!" & vbNewLine
                    If Result Then
                        TextEdit4.Focus()
                    End If
                    Result = False
                End If
            End If
            If Result = False Then
                Msg(GetMsg)
                Return
            End If
        ElseIf formMode = Mode.EditRow Then
            Dim GetMsg As String = ""
            Dim Result As Boolean = True
            Dim db As New DataClasses1DataContext
            ' In edit mode, the record being edited is excluded by EditRecordID so its own name
            ' and barcode do not count as duplicates.
            Dim CheckItemName = (From i In db.linqItems Where i.Item_Name = TextEdit1.Text And i.id <> EditRecordID And i.Company_Code = _CompanyCode).FirstOrDefault()
            If CheckItemName IsNot Nothing Then
                Result = False
                GetMsg = "Item already existed!" & vbNewLine
                TextEdit1.Focus()
            End If

            If TextEdit4.Text <> "" Then
                Dim CheckItemBarCode = (From i In db.linqItems Where i.SKU_Barcode = TextEdit4.Text And i.id <> EditRecordID And i.Company_Code = _CompanyCode).FirstOrDefault()
                If CheckItemBarCode IsNot Nothing Then
                    GetMsg = GetMsg & "BarCode already existed!" & vbNewLine
                    If Result Then
                        TextEdit4.Focus()
                    End If
                    Result = False
                End If
            End If
            If Result = False Then
                Msg(GetMsg)
                Return
            End If
        End If


        ' When CheckEdit3 is checked, the second validation provider must also pass before
        ' anything is saved.
        If CheckEdit3.Checked = True Then
            If DxValidationProvider2.Validate() = False Then
                Exit Sub
            End If
        End If


        If DxValidationProvider1.Validate() Then
            save()
        Else
            ' On failure the second tab page is shown and validation runs once more; save runs
            ' only if that second check passes.
            TabbedControlGroup1.SelectedTabPageIndex = 1
            If DxValidationProvider1.Validate() Then
                save()
            End If
        End If
        Exit Sub

    End Sub
    ''' <summary>
    ''' Most lookup tables are filtered by the current company code; State, Measurement and HSN are
    ''' loaded whole.
    ''' </summary>
    Private Sub Add_New_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StateTableAdapter.Fill(Me.DrateNex_OfficeDataSet.State)
        MeasurementTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Measurement)
        Variant_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)

        TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        LayoutControlGroup8.Expanded = True
        Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)

        TblOfferTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblOffer, _CompanyCode)
        Mask(MeasureTextEdit, EnumMask.UserName)
        TabbedControlGroup1.SelectedTabPageIndex = 0
        HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
    End Sub

    ''' <summary>
    ''' Reads the named column from the focused row of TextEdit2's popup grid, returning 0 for
    ''' DBNull or when reading throws.
    ''' </summary>
    Function SearchLookUpColumn(ByVal Field As String)
        Dim search As DevExpress.XtraGrid.Views.Grid.GridView
        search = TextEdit2.Properties.View
        Dim RowIndex As Integer = search.FocusedRowHandle
        Try
            If Not IsDBNull(search.GetRowCellValue(RowIndex, Field)) Then
                Return search.GetRowCellValue(RowIndex, Field)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Copies the chosen HSN row's description and tax rates into the editors whose text save
    ''' writes back to the HSN table.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit3.Text = SearchLookUpColumn("Description")
        IGSTTextEdit.Text = SearchLookUpColumn("IGST")
        SGSTTextEdit.Text = SearchLookUpColumn("SGST")
        CGSTTextEdit.Text = SearchLookUpColumn("CGST")
        CESSTextEdit.Text = SearchLookUpColumn("CESS")

    End Sub


End Class
