' Handles the editor events of the item entry form. Entering an IGST rate fills SGST and CGST with
' half of it each. The two price fields turn their tax-inclusion check boxes on or off. Hover
' handlers open fly-out help through FlyHelp, and MouseLeave handlers close it with FlyHelpClose.
' Plus buttons on the lookup editors open a child form through Child and then refill the matching
' dataset table with its table adapter, most of them passing the shared _CompanyCode. Ctrl+S and
' Ctrl+X on the form run the save handler or close the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The rate is split evenly, so 18 gives 9 and 9. Empty or non-numeric text makes CDbl throw,
    ''' and the two halves are cleared.
    ''' </summary>
    Private Sub IGSTTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IGSTTextEdit.EditValueChanged
        Try
            SGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
            CGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2

        Catch ex As Exception
            SGSTTextEdit.Text = ""
            CGSTTextEdit.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Only the button whose caption is exactly "add" reacts. After Child returns, the HSN table is
    ''' refilled without a company parameter, unlike most other lookup tables in this form.
    ''' </summary>
    Private Sub TextEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit2.ButtonClick
        If e.Button.Caption = "add" Then
            Child(New Add_HSN, False)
            HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
        End If
    End Sub

    ''' <summary>
    ''' An empty TextEdit7 disables CheckEdit1 and also unchecks it, so the flag can't stay set
    ''' without a value behind it. Any text, even non-numeric text, enables the box again. TextEdit7
    ''' is also the value CheckEdit1's hover help calculates with.
    ''' </summary>
    Private Sub TextEdit7_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit7.EditValueChanged
        If Not TextEdit7.Text = "" Then
            CheckEdit1.Enabled = True
        Else
            CheckEdit1.Enabled = False
            CheckEdit1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for TextEdit7, applied to TextEdit8 and CheckEdit2. Clearing the field always
    ''' resets the check to False.
    ''' </summary>
    Private Sub TextEdit8_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit8.EditValueChanged
        If Not TextEdit8.Text = "" Then
            CheckEdit2.Enabled = True
        Else
            CheckEdit2.Enabled = False
            CheckEdit2.Checked = False
        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged

    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged

    End Sub

    Private Sub CheckEdit3_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit3.MouseHover
        ' Unlike the other hover handlers, this one passes sender as the fly-out target, and for
        ' this handler sender is CheckEdit3.
        FlyHelp(sender, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "The inventory'll add this item for manage" & vbCrLf & _
                  "items transitions.")
    End Sub

    Private Sub CheckEdit3_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit3.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CostTextEdit_GotFocus(sender As Object, e As EventArgs) Handles CostTextEdit.GotFocus

    End Sub

    ''' <summary>
    ''' Help for the cost field opens on MouseEnter rather than MouseHover, so it appears as soon as
    ''' the pointer enters. The matching MouseLeave handler closes it.
    ''' </summary>
    Private Sub CostTextEdit_MouseEnter(sender As Object, e As EventArgs) Handles CostTextEdit.MouseEnter
        FlyHelp(CostTextEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "Hidden price for your item. It'll hide" & vbCrLf & _
                        "from everyone.")
    End Sub

    Private Sub CostTextEdit_MouseHover(sender As Object, e As EventArgs) Handles CostTextEdit.MouseHover

    End Sub

    Private Sub CostTextEdit_MouseMove(sender As Object, e As MouseEventArgs) Handles CostTextEdit.MouseMove

    End Sub

    Private Sub CostTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles CostTextEdit.EditValueChanged

    End Sub

    Private Sub CostTextEdit_MouseLeave(sender As Object, e As EventArgs) Handles CostTextEdit.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CheckEdit4_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit4.MouseHover
        FlyHelp(CheckEdit4, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "We'll send you SMS when stock'll" & vbCrLf & _
                      "be low")
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        ' When checked, the group is made visible before it is expanded. When unchecked, it is
        ' collapsed before it is hidden, so expansion is only changed while the group can be
        ' shown.
        If CheckEdit3.Checked Then
            LayoutControlGroup8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlGroup8.Expanded = True
        Else
            LayoutControlGroup8.Expanded = False
            LayoutControlGroup8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub GroupLookUpEdit_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GroupLookUpEdit.ButtonClick
        ' Only the predefined Plus button opens frmItemGroup. Other buttons on the editor fall
        ' through untouched.
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmItemGroup, False)
            Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
            ' The editor is tested only after the refill, so a value the user already picked is
            ' kept. ItemIndex is set to 5000 only when the editor still holds DBNull.
            If IsDBNull(GroupLookUpEdit.EditValue) Then
                GroupLookUpEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub CheckEdit2_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit2.MouseHover
        ' a and b are untyped Objects that stay Nothing when their calculation throws. For
        ' example, empty or non-numeric text in TextEdit8 or IGSTTextEdit leaves them unset.
        Dim a, b
        Try
            'Taxable amount=value/1+tax of the item/100 
            a = CDbl(TextEdit8.Text) / (1 + (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try

        Try
            'Taxable amount without tax=value+(value*tax of item)/100 
            b = CDbl(TextEdit8.Text) + (CDbl(TextEdit8.Text) * CDbl(IGSTTextEdit.Text) / 100)
        Catch ex As Exception
        End Try

        ' If either calculation failed, calling ToString on the unset Object throws, and the Catch
        ' shows the fallback text instead. With value 118 and rate 18, a is 118 / 1.18 = 100 and b
        ' is 118 + 21.24 = 139.24.
        Try
            FlyHelp(CheckEdit2, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On sell time we'll include tax in" & vbCrLf & _
                      "item selling price." & vbCrLf & "The Value will...:" & vbCrLf & "Include Tax (" & a.ToString & ")" & vbCrLf & "Without Tax (" & b.ToString & ")")


        Catch ex As Exception
            FlyHelp(CheckEdit2, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On sell time we'll include tax in" & vbCrLf & _
                     "item selling price." & vbCrLf & "If you want see example here, then add taxation law.")
        End Try
    End Sub

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        ' Same pattern as CheckEdit2's hover, but using TextEdit7 with the purchase wording. Value
        ' 100 at rate 18 gives a ≈ 84.75 and b = 118.
        Dim a, b
        Try
            'Taxable amount=value/1+tax of the item/100
            a = CDbl(TextEdit7.Text) / (1 + (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try

        Try
            'Taxable amount without tax=value+(value*tax of item)/100 
            b = CDbl(TextEdit7.Text) + (CDbl(TextEdit7.Text) * (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try

        ' A failure in either a or b sends the user to the message that asks for a taxation rate
        ' instead of showing numbers.
        Try
            FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On Purchase time we'll include tax in" & vbCrLf & _
                      "item Purchase price." & vbCrLf & "The Value will...:" & vbCrLf & "Include Tax (" & a.ToString & ")" & vbCrLf & "Without Tax (" & b.ToString & ")")


        Catch ex As Exception
            FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On Purchase time we'll include tax in" & vbCrLf & _
                     "item purchase price." & vbCrLf & "If you want see example here, then add taxation law.")
        End Try
    End Sub

    Private Sub CheckEdit2_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit2.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CheckEdit1_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit1.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub TypeTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypeTextEdit.SelectedIndexChanged
        ' The previous image is held so it can be disposed once it is replaced. Indexes other than
        ' 0 and 1 keep the current image, and because oldImage is then the same object, nothing is
        ' disposed.
        Dim oldImage As Image = TypeTextEdit.Properties.ContextImage
        If TypeTextEdit.SelectedIndex = 0 Then
            ' The relative path is resolved against the process's current working directory, not
            ' necessarily the executable's folder.
            TypeTextEdit.Properties.ContextImage = New Bitmap("Images\G.png")
        ElseIf TypeTextEdit.SelectedIndex = 1 Then
            TypeTextEdit.Properties.ContextImage = New Bitmap("Images\S.png")
        End If
        If oldImage IsNot Nothing AndAlso oldImage IsNot TypeTextEdit.Properties.ContextImage Then
            oldImage.Dispose()
        End If
    End Sub

    Private Sub ExpireDateDateEdit_MouseEnter(sender As Object, e As EventArgs) Handles ExpireDateDateEdit.MouseEnter

    End Sub

    Private Sub ExpireDateDateEdit_MouseHover(sender As Object, e As EventArgs) Handles ExpireDateDateEdit.MouseHover
        FlyHelp(ExpireDateDateEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If you'll going to sale/purchase item after this date" & vbCrLf & _
                       "Simple message will alert you")
    End Sub

    Private Sub GroupLookUpEdit_MouseHover(sender As Object, e As EventArgs) Handles GroupLookUpEdit.MouseHover
        FlyHelp(GroupLookUpEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "Categorize item to group like Material, Product etc..")
    End Sub

    Private Sub LookUpEdit1_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit1.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmProductType, False)
            Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        End If
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        ' IIf turns a DBNull selection into 0, so Fill always receives a value for its parameter.
        ' The brand table is reloaded on every change of LookUpEdit1.
        BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, IIf(IsDBNull(LookUpEdit1.EditValue), 0, LookUpEdit1.EditValue))
    End Sub

    Private Sub LookUpEdit4_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit4.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmTags, False)
            TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        End If
    End Sub

    Private Sub LookUpEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmVariant, False)
            Variant_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)
        End If

    End Sub

    Private Sub LookUpEdit2_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit2.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            ' A brand can only be added once LookUpEdit1 has a value, because that value is passed
            ' to the frmAddBrands constructor.
            If IsDBNull(LookUpEdit1.EditValue) Then
                Msg("First select a brand")
            Else
                Child(New frmAddBrands(LookUpEdit1.EditValue), False)
                ' DBNull was already ruled out in this branch, so IIf here always passes
                ' LookUpEdit1.EditValue.
                BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, IIf(IsDBNull(LookUpEdit1.EditValue), 0, LookUpEdit1.EditValue))
            End If

        End If

    End Sub

    Private Sub LookUpEdit5_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit5.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            ' The offer table is refilled for _CompanyCode after Child returns, like the other
            ' company-scoped lookups.
            Child(New frmForm, False)
            TblOfferTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblOffer, _CompanyCode)
        End If
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub PictureEdit1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureEdit1.MouseDown
        If e.Button = MouseButtons.Left Then
            ' The popup menu is read through the non-public "Menu" property of PictureEdit. If
            ' that property is not found, menuProperty is Nothing and GetValue throws.
            Dim menuProperty As System.Reflection.PropertyInfo = GetType(DevExpress.XtraEditors.PictureEdit).GetProperty("Menu", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
            ' TryCast yields Nothing if the property value is not a DXPopupMenu, and that Nothing
            ' is then handed to ShowMenu.
            Dim menu As DevExpress.Utils.Menu.DXPopupMenu = TryCast(menuProperty.GetValue(PictureEdit1, Nothing), DevExpress.Utils.Menu.DXPopupMenu)
            ' e.X and e.Y are in PictureEdit1's client coordinates. That matches passing
            ' PictureEdit1 as the control the menu is shown for, so the menu opens at the click
            ' point on a left click.
            Dim clickPoint As New Point(e.X, e.Y)
            DevExpress.Utils.Menu.MenuManagerHelper.ShowMenu(menu, PictureEdit1.LookAndFeel, PictureEdit1.MenuManager, PictureEdit1, clickPoint)
        End If
    End Sub

    Private Sub MeasureTextEdit_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles MeasureTextEdit.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New FrmMeasurement, False)
            MeasurementTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Measurement)
            ' As with the group lookup, the measurement table is refilled without a company
            ' parameter. ItemIndex is only set to 5000 when nothing is selected after the refill.
            If IsDBNull(MeasureTextEdit.EditValue) Then
                MeasureTextEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub Add_New_Item_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Only Ctrl+S and Ctrl+X are handled; every other key passes through with no effect.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' Ctrl+S runs the same handler as SimpleButton1's click, with Nothing for both
                ' sender and e.
                SimpleButton1_Click(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Failures are appended to Setting\log.txt under the startup path. Each entry is a
            ' label, the exception text, and the stack trace from its last letter "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Add Item MyBase.KeyDown " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub Add_New_Item_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires once, after the form is first displayed, so TextEdit1 gets initial focus
        ' only then.
        TextEdit1.Focus()
    End Sub
End Class
