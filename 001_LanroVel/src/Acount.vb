''' <summary>
''' Shows the signed-in user's name and the company name when the form loads, then opens management
''' forms from four buttons. Each button first calls IsManager, which queries the login table for a
''' manager flag; a non-manager gets stopuser and no form opens.
''' </summary>
Public Class Acount

    Private Sub Acount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DB As New DataClasses1DataContext
        ' The user is matched by id against _UserName; with no match the user label keeps its
        ' designer text.
        Dim usr As Logintable = (From i In DB.Logintables Where i.id = _UserName Select i).FirstOrDefault
        If usr IsNot Nothing Then
            LabelControl2.Text = "User: " & usr.UserName
        End If
        LabelControl3.Text = "Company: " & _CompayName
    End Sub

    ''' <summary>
    ''' Users, their actions and their companies are kept by managers only.
    ''' </summary>
    Private Function IsManager() As Boolean
        Dim DB As New DataClasses1DataContext
        ' The manager flag is re-read on every click, so a change in the table applies without
        ' reopening this form.
        If (From i In DB.Logintables Where i.id = _UserName And i.ISManager = True Select i).FirstOrDefault Is Nothing Then
            stopuser()
            Return False
        End If
        Return True
    End Function

    Private Sub btnUsers_Click(sender As Object, e As EventArgs) Handles btnUsers.Click
        If IsManager() Then Child(New Add_Users_New, False)
    End Sub

    Private Sub btnUserList_Click(sender As Object, e As EventArgs) Handles btnUserList.Click
        If IsManager() Then Child(New Add_Users, False)
    End Sub

    Private Sub btnActions_Click(sender As Object, e As EventArgs) Handles btnActions.Click
        If IsManager() Then Child(New frmAllowedAction, False)
    End Sub

    Private Sub btnCompanies_Click(sender As Object, e As EventArgs) Handles btnCompanies.Click
        If IsManager() Then Child(New frmAllowedCompany, False)
    End Sub
End Class
