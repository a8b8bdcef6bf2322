Imports System.Net
Imports System.Net.Sockets

' Starts the programs under test (under Mono, on this display) and the servers they talk to.
Public Class Hosts
    Implements IDisposable

    ''' <summary>
    ''' The program started by Start; Dispose kills it if it is still running, so a Using block ends
    ''' the process with the test.
    ''' </summary>
    Private ReadOnly Proc As Process

    Private Sub New(p As Process)
        Proc = p
    End Sub

    ''' <summary>
    ''' Runs the executable directly with its arguments; the working directory defaults to the
    ''' current one. MONO_IOMAP=all lets Mono match paths regardless of case and backslashes.
    ''' </summary>
    Public Shared Function Start(file As String, args As String, Optional workDir As String = Nothing, Optional tempDir As String = Nothing) As Hosts
        Dim info As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .WorkingDirectory = If(workDir, Environment.CurrentDirectory)}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        If tempDir IsNot Nothing Then info.EnvironmentVariables("TMPDIR") = tempDir
        Return New Hosts(Process.Start(info))
    End Function

    ' A program built beside the tests (Update.exe, LanroVel.exe), run by Mono.
    Public Shared Function StartProgram(exe As String, args As String, workDir As String, Optional tempDir As String = Nothing) As Hosts
        Dim path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe)
        ' Both the program path and the whole args string are quoted, so args reaches the program
        ' as a single argument; for example, args "a b" arrives as one value.
        Return Start("mono", $"""{path}"" ""{args}""", workDir, tempDir)
    End Function

    Public Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free loopback port. Stopping the listener frees the port
        ' so the caller can bind it.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Public Shared Sub WaitForPort(port As Integer)
        ' Each try that is refused waits 100 ms, so about 100 tries (ten seconds of sleeping) pass
        ' before the timeout. The first connect that succeeds returns at once.
        For i = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException("nothing listens on port " & port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' If the process exits between HasExited and Kill, the InvalidOperationException is
            ' swallowed.
            If Not Proc.HasExited Then Proc.Kill()
        Catch ex As InvalidOperationException
        End Try
    End Sub
End Class
