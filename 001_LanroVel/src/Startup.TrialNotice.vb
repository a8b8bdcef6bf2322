Partial Public Class Startup

    ''' <summary>
    ''' Runs on the thread pool after an "A" or "M" start: while the program is not activated the
    ''' status bar shows when the trial ends.
    ''' </summary>
    Private Sub aye()
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        If lic.License() <> "Licensed" Then
            Me.Invoke(Sub() SetPersonallyMessage("Trial version, expires on " & lic.ExpireDate.ToShortDateString))
        End If
    End Sub
End Class
