Imports LanroVel

' Signs in as the program's start does it: the Sign_in panel (as SelectMode shows it), then the
' company through Select_Company.
Public Module Session
    ''' <summary>
    ''' Signs in on the UI thread by hosting the Sign_in panel in a throwaway form, filling both
    ''' boxes and clicking its button; the panel's answer is read from the host's DialogResult.
    ''' </summary>
    Public Function SignIn(user As String, password As String) As DialogResult
        Return Ui.Get(Function()
                          Using host As New Form(), panel As New Sign_in()
                              host.Controls.Add(panel)
                              ' The host is shown before the boxes are filled and the button is
                              ' clicked.
                              host.Show()
                              panel.txtUserName.Text = user
                              panel.txtPassword.Text = password
                              panel.btnSignIn.PerformClick()
                              ' Read inside the Using block, before the host is disposed.
                              Return host.DialogResult
                          End Using
                      End Function)
    End Function

    Public Sub SignInAsAdmin()
        Assert.Equal(DialogResult.Yes, SignIn("admin", "admin"))
        Ui.Do(Sub()
                  Using choose As New Select_Company()
                      choose.Show()
                      ' Picks the first listed company.
                      choose.ListBoxControl1.SelectedIndex = 0
                      choose.SimpleButton1.PerformClick()
                  End Using
              End Sub)
        ' Choosing a company must leave a nonzero company code.
        Assert.NotEqual(0, _CompanyCode)
    End Sub
End Module
