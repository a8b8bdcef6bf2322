''' <summary>
''' A dialog that shows product, company, license and trial details, all filled into labels when it
''' loads. The registered user and registration date are read through getreg under the product name,
''' and the trial expiry date comes from a Workstation.LicenseManagement object. Clicking the
''' website label opens that address, another label shows a message, and the button closes the form.
''' </summary>
Public Class About

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LabelControl2.Text = "Customer Eva. ©, " + _ProductCompanyName
        LabelControl3.Text = "Brasatix Pos And Acounting Software " + _verson + " build " + _Build

        LabelControl6.Text = "Licensed to: <B>" + getreg(_ProductName, "username")

        LabelControl7.Text = "Licensed type: <B>" + "Enterprise"


        LabelControl1.Text = _ProductCompanyWebSite


        LabelControl12.Text = _ProductCompanyOfficeNumber
        LabelControl13.Text = _ProductCompanyAddress

        LabelControl16.Text = _ProductCompanyWebSite
        LabelControl15.Text = _ProductCompanyHelpLineNumber


        LabelControl11.Text = _ProductCompanyName

        ' An empty stored registration date shows "Unknown". Otherwise getreg is called a second
        ' time to get the value it displays.
        If getreg(_ProductName, "registerdate") = "" Then
            LabelControl8.Text = "Registration date: Unknown"
        Else
            LabelControl8.Text = "Registration date: " + getreg(_ProductName, "registerdate")
        End If

        Dim LM As Workstation.LicenseManagement
        LM = New Workstation.LicenseManagement("Speech1", _ProductName, 15)

        ' Only ExpireDate is used from the license object, formatted as a short date in the
        ' current culture.
        LabelControl9.Text = "Trial expiration date: <B>" + LM.ExpireDate.ToShortDateString
        Text = "About"

    End Sub

    Private Sub LabelControl5_Click(sender As Object, e As EventArgs) Handles LabelControl5.Click

    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        ' Process.Start passes the website string to the operating system, which opens it with the
        ' default handler.
        Process.Start(_ProductCompanyWebSite)
    End Sub

    Private Sub LabelControl10_Click(sender As Object, e As EventArgs) Handles LabelControl10.Click
        Msg("Not application at this moment")
    End Sub
End Class
