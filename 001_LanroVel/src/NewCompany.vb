''' <summary>
''' Opens the company form either on a new company row with zeroed counters or on an existing
''' company loaded by EditRecordID. The state list is filled first so the state combo offers every
''' state in the table. Save checks the validation rules before writing the row and closing.
''' </summary>
Public Class NewCompany
    ''' <summary>
    ''' Keeps the mode given to the constructor; the constructor itself branches on the parameter.
    ''' </summary>
    Dim formMode As Mode = Nothing

    Public Sub New(ByVal Mode As Mode)
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()

        ' These fills come after InitializeComponent because the adapter, data set and combo are
        ' created there.
        Me.StateTableAdapter.Fill(Me.DrateNex_OfficeDataSet.State)
        For Each r As DrateNex_OfficeDataSet.StateRow In Me.DrateNex_OfficeDataSet.State.Rows
            Me.CompanyStateComboBoxEdit.Properties.Items.Add(r.State)
        Next

        ' Any other mode neither adds nor loads a company row.
        Select Case Mode
            Case Mode.NewRow
                Me.CompanyBindingSource.AddNew()
                ' The numbering counters start at zero, so the first document of the new company
                ' gets number 1.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "date", Now)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Last", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Kot_No", 0)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Invoice Length", 5)
            Case Mode.EditRow
                ' ManageCompany puts the focused row's id into EditRecordID first.
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, EditRecordID)
        End Select
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        ' Prefixes and sequences are shown only when the user chooses to customize them.
        If CheckEdit2.Checked Then
            LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' When a validation rule fails, nothing is saved and the form stays open for correction.
        ' An Update error is shown and also keeps the form open.
        If Me.DxValidationProvider1.Validate() Then
            Try
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.Close()
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub
End Class
