''' <summary>
''' Fills the information labels with the product, user, company and licence state, and lets the
''' user open About or activate the licence. After activation, the labels are rebuilt by running the
''' load handler again.
''' </summary>
Public Class Info

    Private Sub Info_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = _ProductName & " " & _verson
        Dim DB As New DataClasses1DataContext
        ' The user is matched by id against _UserName; with no match the user label keeps its
        ' designer text.
        Dim usr As Logintable = (From i In DB.Logintables Where i.id = _UserName Select i).FirstOrDefault
        If usr IsNot Nothing Then
            LabelControl2.Text = "User: " & usr.UserName
        End If
        LabelControl3.Text = "Company: " & _CompayName
        LabelControl4.Text = "Licensed to: " & getreg(_ProductName, "username")
        ' Creating the licence object stores today as the first-run date if none is kept yet, so
        ' the trial ends 15 days after that date.
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        If lic.License() = "Licensed" Then
            LabelControl5.Text = "Licence: activated"
            btnActivate.Enabled = False
        Else
            LabelControl5.Text = "Licence: " & lic.License() & ", trial expiration date " & lic.ExpireDate.ToShortDateString
        End If
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        Child(New About, False)
    End Sub

    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        Dim box As New Activatebox
        box.ShowDialog()
        Info_Load(Nothing, Nothing)
    End Sub
End Class
