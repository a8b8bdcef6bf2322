' A form that adds, edits or deletes a business/customer row through a typed dataset, table
' adapters and binding sources, with the mode and role passed to the constructor. Delete mode does
' all its work in the constructor. New and edit modes wait for the save button or Ctrl+S, which
' validate the role and GST number and then call save. For a new row with the opening-balance box
' checked, save also adds a balance row and writes an opening ledger entry through a LINQ data
' context. The def and roledefault fields carry the constructor arguments to the Load handler and
' to save.
Imports System.IO
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout

Public Class New_Business
    ''' <summary>
    ''' Role index given in new mode; Load maps 0 to "Business" and 1 to "Individual" and uses it as
    ''' the role combo index.
    ''' </summary>
    Dim roledefault As Integer
    ''' <summary>
    ''' Mode given to the constructor; save and Load read it so that new-row-only steps are skipped
    ''' in edit mode.
    ''' </summary>
    Dim def As Mode = Nothing
    Public Sub New(ByVal Mode As Mode, ByVal Role As Integer)

        def = Mode
        ' This call is required by the designer.
        InitializeComponent()
        Select Case Mode
            Case Mode.NewRow
                ' Adds a blank row that Load and save fill later; in this mode Role is a role
                ' index and not a filter.
                Me.BusinessBindingSource.AddNew()
                roledefault = Role
            Case Mode.DeleteRow

                ' In delete and edit modes Role is passed to FillBy, so here it selects the record
                ' to load rather than a role index.
                Me.BusinessTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business, Role)
                Me.BusinessBindingSource.RemoveCurrent()
                ' The removal is written to the database at once, and Close is called before the
                ' form is ever shown.
                Try
                    Me.Validate()
                    Me.BusinessBindingSource.EndEdit()
                    Me.BusinessTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business)
                    Me.Close()
                Catch ex As Exception
                    ErrorMessage(ex)
                End Try
            Case Mode.EditRow
                ' Only edit mode hides this layout item.
                Me.LayoutControlItem14.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.BusinessTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business, Role)
        End Select
        
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub save()

        ' The company code is stamped on every save, new or edited, before validation and update.
        SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)

        ' Validate commits pending control edits, EndEdit pushes them into the row, and Update
        ' writes the table; on failure the form stays open so the user can correct it.
        Try
            Me.Validate()
            Me.BusinessBindingSource.EndEdit()
            Me.BusinessTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' Runs only after the business row is saved, because the balance row's Business column and
        ' the ledger Identy take the id read back from that row.
        If def = Mode.NewRow AndAlso CheckEdit1.Checked Then
            BusinessBalanceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Business", GetCurrentRowValueViaBinding(BusinessBindingSource, "id"))

            Try
                Me.Validate()
                Me.BusinessBalanceBindingSource.EndEdit()
                Me.Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)
            Catch ex As Exception
                ErrorMessage(ex)
                Exit Sub
            End Try
            ' The ledger entry goes through a separate LINQ context, not the dataset, and
            ' SubmitChanges runs outside the Try blocks.
            Dim db As New DataClasses1DataContext
            Dim ledger As New Business_Balance_Ledger
            With ledger
                .Date = Now
                .Type = "Opening"
                ' For example, 500 with index 0 gives "Opening with 500 Credit"; any other index
                ' gives " Debit".
                .Note = "Opening with " & SpinEdit1.Text.ToString & IIf(ComboBoxEdit1.SelectedIndex = 0, " Credit", " Debit")
                .Doc_No = "Not Available"
                .Company_Code = _CompanyCode
                .Identy = Val(GetCurrentRowValueViaBinding(BusinessBindingSource, "id"))
                ' Only one of Credit or Debit is set, chosen by the same index as the note.
                If ComboBoxEdit1.SelectedIndex = 0 Then
                    .Credit = Val(SpinEdit1.EditValue)
                Else
                    .Debit = Val(SpinEdit1.EditValue)
                End If

                ' The closing balance is signed: 500 as credit stays 500, and 500 as debit becomes
                ' -500.
                .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(SpinEdit1.Text), Val(-SpinEdit1.Text))
            End With
            db.Business_Balance_Ledgers.InsertOnSubmit(ledger)
            db.SubmitChanges()
        End If
        Me.Close()
    End Sub

    Private Sub New_Business_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim db As New DataClasses1DataContext
        ' The state list is built from the Stbltates rows on each load.
        For Each i In db.Stbltates
            Me.StateComboBoxEdit.Properties.Items.Add(i.State)
        Next
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Mask(Me.TextEdit1, EnumMask.UserName)
        Mask(Me.MobileTextEdit, EnumMask.Phone)
        Mask(Me.TextEdit3, EnumMask.UserName)
        Mask(Me.TextEdit8, EnumMask.Gmail)

        ' Presets the role for new rows only; a roledefault other than 0 or 1 leaves the Role
        ' column untouched but is still used as the combo index.
        If def = Mode.NewRow Then
            If roledefault = 0 Then
                SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Business")
            ElseIf roledefault = 1 Then
                SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Individual")
            End If
            
            Me.RoleImageComboBoxEdit.SelectedIndex = roledefault
        End If
        
        ' Group choices are limited to the current company and are refilled after groups are
        ' edited.
        TblBusinessGroupTableAdapter.Fill(DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The validation provider's rules must pass before any role or GST check runs.
        If Me.DxValidationProvider1.Validate() Then

            ' A Business must have a GST Tin that is neither "0" nor empty and is unique within
            ' the company; any other role has its GST Tin cleared.
            If GetCurrentRowValueViaBinding(BusinessBindingSource, "Role").ToString = "Business" Then
                If GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString = "0" Or _
                GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString = "" Then
                    Msg("GST Number not fill up")
                    Exit Sub
                End If
                Dim db As New DataClasses1DataContext
                ' Leaving out the current id lets an edited record keep its own GST number without
                ' matching itself.
                Dim Check = (From i In db.linqBusinesses
                             Where i.Company_Code = _CompanyCode And i.id.ToString <> GetCurrentRowValueViaBinding(BusinessBindingSource, "id").ToString And i.GST_Tin = GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString
                             Select i).FirstOrDefault

                If Not Check Is Nothing Then
                    Msg("GST Tin number already available.")
                    Exit Sub
                End If
            Else
                SetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin", "")
            End If

            save()
        End If
    End Sub

    ''' <summary>
    ''' Index 0 shows LayoutControlItem4 and any other index hides it; this method has no Handles
    ''' clause.
    ''' </summary>
    Private Sub RoleTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs)
        If Me.RoleImageComboBoxEdit.SelectedIndex = 0 Then
            Me.LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
    End Sub

    Private Sub StateTextEdit_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Same rule as the method above, also with no Handles clause.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs)
        If Me.RoleImageComboBoxEdit.SelectedIndex = 0 Then
            Me.LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
    End Sub

    Private Sub GroupLookUpEdit_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GroupLookUpEdit.ButtonClick
        ' After the group form opens through Child, the list is refilled so that newly added
        ' groups appear.
        If e.Button.Kind = CType(4, ButtonPredefines) Then
            Child(New frmBusiness_Group, False)

            Me.TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
            If IsDBNull(Me.GroupLookUpEdit.EditValue) = True Then
                Me.GroupLookUpEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub GroupLookUpEdit_MouseEnter(sender As Object, e As EventArgs) Handles GroupLookUpEdit.MouseEnter
        ' Shows hover help explaining what the group field is for.
        FlyHelp(sender, FlyOutMode.ViaControll, CType(3, DevExpress.Utils.BeakPanelBeakLocation), "This will categorize the business/customer" & vbNewLine & _
                "like customer,wholeseller etc..")

    End Sub

    Private Sub RoleImageComboBoxEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RoleImageComboBoxEdit.SelectedIndexChanged
        Try
            ' "Individual" hides LayoutControlItem4 and any other value shows it; any exception
            ' here is swallowed.
            If Me.RoleImageComboBoxEdit.EditValue = "Individual" Then
                LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            Else
                LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
        Catch ex As Exception

        Finally
        End Try
    End Sub

    Private Sub GroupLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles GroupLookUpEdit.EditValueChanged
    End Sub

    Private Sub TextEdit7_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        ' A zero amount locks the credit/debit choice at index 0, so a zero opening is saved as
        ' credit with a closing balance of 0.
        If Me.SpinEdit1.EditValue = 0 Then
            Me.ComboBoxEdit1.Enabled = False
            Me.ComboBoxEdit1.SelectedIndex = 0
        Else
            Me.ComboBoxEdit1.Enabled = True
        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' LayoutControlItem13 and 15 are visible only while the box is checked.
        If CheckEdit1.Checked Then
            Me.LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        Else
            Me.LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(Me.CheckEdit1, FlyOutMode.ViaControll, CType(3, DevExpress.Utils.BeakPanelBeakLocation), "Add this user into balancing ledger")
    End Sub

    Private Sub New_Business_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+S goes through the same validation and save path as the button; Ctrl+X closes
            ' without saving.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors are appended to a log file under the startup path instead of being shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " ADD Business MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub New_Business_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Focus is set on Shown, because controls are visible by then.
        Me.TextEdit1.Focus()
    End Sub
End Class
