''' <summary>
''' The licence check that every mode runs at start.
''' </summary>
Public Class XtraClasses

    ''' <summary>
    ''' Inside the trial, or once activated, start-up goes on. After the trial the activation box
    ''' is shown; unless it leaves the program licensed, the program closes and start-up stops.
    ''' </summary>
    Public Shared Sub Activation()
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        If lic.License() <> "Expired" Then
            Exit Sub
        End If
        Dim box As New Activatebox
        box.ShowDialog()
        If lic.License() <> "Licensed" Then
            Application.Exit()
            Throw New System.ComponentModel.LicenseException(GetType(XtraClasses))
        End If
    End Sub
End Class
