Imports LanroVel

' The admin of a first start signs in and chooses the company; a wrong password is refused.
Public Class SignInTests
    Implements IClassFixture(Of Database)

    Public Sub New(db As Database)
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub TheAdminSignsInAndChoosesTheCompany()
        Session.SignInAsAdmin()
        Assert.Contains(CObj(_CompanyCode), _availablecompany.Cast(Of Object))
        Assert.Equal("My Company", _CompayName)
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        Assert.NotEqual(DialogResult.Yes, Session.SignIn("admin", "wrong"))
        Assert.Contains(Ui.Messages, Function(m) m.Contains("wrong"))
    End Sub
End Class
