' Form for quickly adding a business record. The constructor appends a blank row to the binding
' source, and the load handler sets input masks. The button or Ctrl+S runs the validation
' provider, and only then does save fill fixed fields on that row and send it to the database
' through the table adapter. The form then closes whether the update succeeded or not, and Ctrl+X
' closes it without saving.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Windows.Forms

Public Class FrmQuickBusinessSave
    Private roledefault As Integer
    Dim def As New Mode

    Public Sub New()
        InitializeComponent()
        ' Creates the new current row that save later writes its values into.
        BusinessBindingSource.AddNew()
    End Sub


    Sub save()

        SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)

        Try
            SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Individual")
            SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(BusinessBindingSource, "State", _CompanyState)
            SetCurrentRowValueViaBinding(BusinessBindingSource, "User Name", TextEdit1.Text)

            Validate()
            ' EndEdit commits the pending row edit into the dataset table so that Update sees the
            ' new row and inserts it.
            BusinessBindingSource.EndEdit()
            BusinessTableAdapter.Update(DrateNex_OfficeDataSet.Business)

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        ' This runs after the Catch as well, so the form closes even when the update fails.
        Me.Close()

    End Sub

    Private Sub New_Business_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mask(TextEdit1, EnumMask.UserName)
        Mask(MobileTextEdit, EnumMask.Phone)
        TextEdit1.Focus()

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If DxValidationProvider1.Validate = True Then
            save()
        End If

    End Sub

    Private Sub New_Business_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' Goes through the button handler so the shortcut gets the same validation, and
                ' Return skips the Ctrl+X check.
                SimpleButton1_Click(Nothing, Nothing)
                Return
            End If

            If e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + " ADD Business MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

End Class
