' Stand-in for the "Recharge Grid" server that the program reaches with WebSocket4Net at
' ws://<regURL>/wsclient (regURL from the registry or the API setting form, e.g. 127.0.0.1:8181).
' Every text frame it gets is logged. "PING,<user>" is answered with "PONG". A LOGIN (a JSON object,
' or an array holding one, with type "LOGIN" and errormsg "<user>,<key>") is answered with one JSON
' object {to, from, errormsg, status, reqid, type:"LOGIN_RESPONSE"}: errormsg LOGIN_SUCCESS for the
' account the server is started with, LOGIN_FAILED otherwise. Other messages are only logged.
' Start: dotnet run --project stubs/RechargeGrid <port> <user> <key> [logfile]
Imports System.Net.WebSockets
Imports System.Text.Json
Imports System.Threading

Module Program

    Private User As String
    Private Key As String
    Private LogFile As String
    Private ReadOnly LogLock As New Object

    Sub Main(args As String())
        If args.Length < 3 Then
            Console.WriteLine("usage: RechargeGrid <port> <user> <key> [logfile]")
            Environment.Exit(2)
        End If
        Dim port As Integer = CInt(args(0))
        User = args(1)
        Key = args(2)
        LogFile = If(args.Length > 3, Path.GetFullPath(args(3)), Nothing)

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Log("Recharge Grid stand-in listening on ws://127.0.0.1:" & port & "/wsclient (account " & User & ")")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            If context.Request.IsWebSocketRequest Then
                Dim t As New Thread(Sub() Serve(context)) With {.IsBackground = True}
                t.Start()
            Else
                context.Response.StatusCode = 400
                context.Response.Close()
            End If
        Loop
    End Sub

    Private Sub Log(line As String)
        SyncLock LogLock
            Console.WriteLine(line)
            If LogFile IsNot Nothing Then File.AppendAllText(LogFile, DateTime.Now.ToString("s") & " " & line & vbLf)
        End SyncLock
    End Sub

    Private Sub Serve(context As HttpListenerContext)
        Dim socket As WebSocket = context.AcceptWebSocketAsync(Nothing).Result.WebSocket
        Log("Connected " & context.Request.RemoteEndPoint.ToString & " " & context.Request.RawUrl)
        Try
            Dim buffer(65535) As Byte
            Do While socket.State = WebSocketState.Open
                Dim message As New MemoryStream()
                Dim result As WebSocketReceiveResult
                Do
                    result = socket.ReceiveAsync(New ArraySegment(Of Byte)(buffer), CancellationToken.None).Result
                    message.Write(buffer, 0, result.Count)
                Loop Until result.EndOfMessage
                If result.MessageType = WebSocketMessageType.Close Then
                    socket.CloseAsync(WebSocketCloseStatus.NormalClosure, "", CancellationToken.None).Wait()
                    Exit Do
                End If
                Dim text As String = Encoding.UTF8.GetString(message.ToArray())
                Log("Received: " & text)
                Dim answer As String = Reply(text)
                If answer IsNot Nothing Then
                    Log("Sent: " & answer)
                    socket.SendAsync(New ArraySegment(Of Byte)(Encoding.UTF8.GetBytes(answer)), WebSocketMessageType.Text, True, CancellationToken.None).Wait()
                End If
            Loop
        Catch ex As Exception
            Log("Connection ended: " & ex.GetBaseException().Message)
        End Try
        Log("Disconnected " & context.Request.RemoteEndPoint.ToString)
    End Sub

    Private Function Reply(text As String) As String
        If text.StartsWith("PING", StringComparison.Ordinal) Then Return "PONG"
        Dim item As JsonElement
        Try
            Using doc As JsonDocument = JsonDocument.Parse(text)
                item = doc.RootElement.Clone()
            End Using
        Catch ex As JsonException
            Return Nothing
        End Try
        If item.ValueKind = JsonValueKind.Array AndAlso item.GetArrayLength() > 0 Then item = item(0)
        If item.ValueKind <> JsonValueKind.Object Then Return Nothing
        ' The type and the credentials are found by name, or else as the 7th and 3rd values.
        Dim values As New List(Of String)
        For Each p As JsonProperty In item.EnumerateObject()
            values.Add(p.Value.ToString())
        Next
        Dim prop As JsonElement
        Dim type As String = If(item.TryGetProperty("type", prop), prop.ToString(), If(values.Count > 6, values(6), ""))
        If type <> "LOGIN" Then Return Nothing
        Dim credentials As String = If(item.TryGetProperty("errormsg", prop), prop.ToString(), If(values.Count > 2, values(2), ""))
        Dim ok As Boolean = credentials = User & "," & Key
        Log("Login " & If(ok, "accepted", "refused") & " for " & credentials.Split(","c)(0))
        Return JsonSerializer.Serialize(New With {
            .[to] = credentials.Split(","c)(0),
            .from = "RechargeGrid",
            .errormsg = If(ok, "LOGIN_SUCCESS", "LOGIN_FAILED"),
            .status = If(ok, "1", "0"),
            .reqid = "",
            .type = "LOGIN_RESPONSE"})
    End Function

End Module
