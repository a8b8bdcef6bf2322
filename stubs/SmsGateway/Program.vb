' Stand-in for the SMS gateway: the HTTP GET the program sends to the company's SMS URL
' (Company.SMSURL, "<MOBNO>" and "<MSG>" filled in), e.g. http://127.0.0.1:8091/sms?to=<MOBNO>&text=<MSG>.
' Each message (number and text) is appended as one JSON line to <folder>/sms.log and printed;
' the reply is "<token>: message accepted for <number>", so a company whose SMSResponse is the
' token counts the send as done. A request without "to" or "text" gets HTTP 400 "ERROR: ...".
' Start: dotnet run --project stubs/SmsGateway [port] [token] [folder]   (defaults 8091, SENT-OK, ./sms)
Imports System.Text.Json

Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8091)
        Dim token As String = If(args.Length > 1, args(1), "SENT-OK")
        Dim folder As String = If(args.Length > 2, args(2), "sms")
        Directory.CreateDirectory(folder)
        Dim logFile As String = Path.Combine(folder, "sms.log")

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in listening on http://127.0.0.1:" & port & "/sms?to=<MOBNO>&text=<MSG>, log " & Path.GetFullPath(logFile))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim number As String = context.Request.QueryString("to")
                Dim text As String = context.Request.QueryString("text")
                Dim answer As String
                If String.IsNullOrEmpty(number) OrElse text Is Nothing Then
                    context.Response.StatusCode = 400
                    answer = "ERROR: to and text are required"
                Else
                    Dim line As String = JsonSerializer.Serialize(New With {.time = DateTime.Now.ToString("s"), .to = number, .text = text})
                    File.AppendAllText(logFile, line & vbLf)
                    answer = token & ": message accepted for " & number
                End If
                Console.WriteLine(context.Request.RawUrl & " -> " & answer)
                Dim body As Byte() = Encoding.UTF8.GetBytes(answer)
                context.Response.ContentType = "text/plain; charset=utf-8"
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Catch ex As Exception
                Console.WriteLine("Error: " & ex.Message)
            Finally
                context.Response.Close()
            End Try
        Loop
    End Sub

End Module
