Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

' The SQL Server stand-in (stubs/SqlServer) on a free port with a fresh data folder, holding the
' program's schema; the program's connection setting points at it, as "Connect To Master" does.
Public Class Database
    Implements IDisposable

    Public ReadOnly ConnectionString As String
    Private ReadOnly Server As Hosts

    Public Sub New()
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim dll = {"Debug", "Release"}.Select(Function(c) Path.Combine(repo, "stubs", "SqlServer", "bin", c, "net10.0", "SqlServer.dll")).First(Function(f) File.Exists(f))
        Dim data = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sql" & Guid.NewGuid().ToString("N"))).FullName
        Dim port = Hosts.FreePort()
        Server = Hosts.Start("dotnet", $"""{dll}"" --port {port} --data ""{data}"" --user sa --password Secret1")
        Hosts.WaitForPort(port)
        ConnectionString = $"Data Source=127.0.0.1,{port};Initial Catalog=DrateNex Office;User ID=sa;Password=Secret1"
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = ConnectionString
        LanroVel.GblConectionString = ConnectionString
        ' The schema with the rows a first start needs, batch by batch as RibbonClass.FireUpdateDatabaseQuery
        ' applies it (that one reads it beside the program, and the test host is not the program).
        Dim script = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "Schema.sql"))
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            For Each batch In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase).Where(Function(b) b.Trim() <> "")
                Call New SqlCommand(batch, c).ExecuteNonQuery()
            Next
        End Using
    End Sub

    Public Function Scalar(sql As String) As Object
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub
End Class
