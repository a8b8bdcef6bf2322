' Stand-in for Microsoft SQL Server: a TDS server on 127.0.0.1 for Mono's System.Data.SqlClient
' (and so for LINQ to SQL and the DataSet TableAdapters). Each database (the login's Initial Catalog)
' is a SQLite file in the data folder.
' Usage: SqlServer --port 1433 --data <folder> --user sa --password <password>
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Namespace SqlServer

    Public Module Program

        Public Port As Integer = 1433
        Public DataFolder As String = "data"
        ''' <summary>
        ''' Only this one login exists, unlike SQL Server, which keeps many logins, each with its
        ''' own password.
        ''' </summary>
        Public UserName As String = "sa"
        Public Password As String = ""
        Public Verbose As Boolean

        Public Function Main(args As String()) As Integer
            Dim i = 0
            While i < args.Length
                Dim a = args(i).ToLowerInvariant()
                Dim v = If(i + 1 < args.Length, args(i + 1), "")
                Select Case a
                    Case "--port" : Port = CInt(v) : i += 1
                    Case "--data" : DataFolder = v : i += 1
                    Case "--user" : UserName = v : i += 1
                    Case "--password" : Password = v : i += 1
                    Case "--verbose" : Verbose = True
                    Case Else
                        Console.Error.WriteLine("usage: SqlServer --port 1433 --data <folder> --user sa --password <password> [--verbose]")
                        Return 2
                End Select
                i += 1
            End While
            DataFolder = Path.GetFullPath(DataFolder)
            Directory.CreateDirectory(DataFolder)
            SQLitePCL.Batteries_V2.Init()

            ' Only the loopback address is bound, unlike SQL Server, which can also accept
            ' connections from other machines.
            Dim listener As New TcpListener(IPAddress.Loopback, Port)
            listener.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & Port & ", data in " & DataFolder)
            Console.Out.Flush()
            Do
                Dim client = listener.AcceptTcpClient()
                client.NoDelay = True
                Dim t As New Thread(Sub() RunSession(client))
                t.IsBackground = True
                t.Start()
            Loop
        End Function

        Private Sub RunSession(client As TcpClient)
            Try
                Using s As New Session(client)
                    s.Run()
                End Using
            Catch ex As Exception
                Log("session ended: " & ex.Message)
            Finally
                client.Close()
            End Try
        End Sub

        Private ReadOnly LogLock As New Object()
        Public Sub Log(s As String)
            If Not Verbose Then Return
            SyncLock LogLock
                Console.WriteLine(Date.Now.ToString("HH:mm:ss.fff") & " " & s)
            End SyncLock
        End Sub

        ''' <summary>The SQLite file of a database name ('DrateNex Office', 'x\DATA\DrateNex Office.mdf', ...).</summary>
        Public Function DatabaseFile(name As String) As String
            Dim file = DatabaseName(name) & ".sqlite"
            ' database names are case-insensitive, as on SQL Server
            For Each f In Directory.GetFiles(DataFolder, "*.sqlite")
                If Path.GetFileName(f).Equals(file, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return Path.Combine(DataFolder, file)
        End Function

        Public Function DatabaseName(name As String) As String
            Dim n = If(name, "").Trim().Replace("\", "/")
            If n.Contains("/") Then n = n.Substring(n.LastIndexOf("/"c) + 1)
            If n.EndsWith(".mdf", StringComparison.OrdinalIgnoreCase) OrElse n.EndsWith(".ldf", StringComparison.OrdinalIgnoreCase) Then n = n.Substring(0, n.Length - 4)
            For Each c In Path.GetInvalidFileNameChars()
                n = n.Replace(c, "_"c)
            Next
            If n = "" Then n = "master"
            Return n
        End Function

    End Module

End Namespace
