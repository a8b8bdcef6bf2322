Imports System.Globalization
Namespace Workstation

    ''' <summary>
    ''' The program's licence: a trial of TrialDays counted from the first run on this PC, then
    ''' activation through the activation web service (Activatebox). The first-run date, the last
    ''' day seen and the activation are kept with the program's other values (setreg/getreg).
    ''' </summary>
    Public Class LicenseManagement
        Private ReadOnly AppKey As String
        Private ReadOnly ProductName As String
        Private FirstRun As Date
        Private LastSeen As Date

        Public ReadOnly Property ExpireDate As Date = Date.MinValue

        Public Sub New(AppKey As String, ProductName As String, TrialDays As Integer)
            Me.AppKey = AppKey
            Me.ProductName = ProductName
            Dim first As String = getreg(ProductName, AppKey)
            If first = "" Then
                first = Today.ToString("yyyyMMdd", CultureInfo.InvariantCulture)
                setreg(ProductName, AppKey, first)
            End If
            ' A stored value that does not read as a date leaves the trial ended.
            If Date.TryParseExact(first, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, FirstRun) Then
                ExpireDate = FirstRun.AddDays(TrialDays)
            End If
            Dim seen As String = getreg(ProductName, AppKey & "Seen")
            If Not Date.TryParseExact(seen, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, LastSeen) Then
                LastSeen = FirstRun
            End If
            If Today > LastSeen Then
                setreg(ProductName, AppKey & "Seen", Today.ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            End If
        End Sub

        ''' <summary>
        ''' "Licensed" once this PC is activated, "Trial" up to ExpireDate, otherwise "Expired". A
        ''' clock set back before the first run or the last day seen ends the trial.
        ''' </summary>
        Public Function License() As String
            If getreg(ProductName, AppKey & "Key") = GetPC_ID() Then
                Return "Licensed"
            End If
            If Today < FirstRun OrElse Today < LastSeen OrElse Today > ExpireDate Then
                Return "Expired"
            End If
            Return "Trial"
        End Function

        ''' <summary>
        ''' Called once the activation web service has accepted this PC.
        ''' </summary>
        Public Sub ActivateProduct()
            setreg(ProductName, AppKey & "Key", GetPC_ID())
        End Sub
    End Class
End Namespace
