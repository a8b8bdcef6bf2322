' Stand-in for the activation web service that the program reaches through
' ServiceReference1.CloudStudioSoapClient (SOAP 1.1 over HTTP, namespace http://tempuri.org/).
' It always refuses: RegisterdClient answers the five-item array whose item 4 (the activated flag)
' is False, Activate answers False, and any other action gets a SOAP fault. Each request is logged
' on the console.
' Start: dotnet run --project stubs/LicenseServer [port]   (default port 8733, path /CloudStudio.asmx)
Module Program

    Private Const Envelope As String = "<?xml version=""1.0"" encoding=""utf-8""?>" &
        "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
        "<soap:Body>{0}</soap:Body></soap:Envelope>"

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8733)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Licence server stand-in listening on http://127.0.0.1:" & port & "/CloudStudio.asmx (always refuses)")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.WriteLine("Error: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        Dim request As String
        Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
            request = reader.ReadToEnd()
        End Using
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & context.Request.HttpMethod & " " & context.Request.RawUrl & " action=" & action & " body=" & request)

        Dim body As String
        Dim status As Integer = 200
        Select Case action
            Case "http://tempuri.org/RegisterdClient"
                body = "<RegisterdClientResponse xmlns=""http://tempuri.org/""><RegisterdClientResult>" &
                       "<anyType xsi:type=""xsd:string"" /><anyType xsi:type=""xsd:string"" /><anyType xsi:type=""xsd:string"" /><anyType xsi:type=""xsd:string"" />" &
                       "<anyType xsi:type=""xsd:boolean"">false</anyType>" &
                       "</RegisterdClientResult></RegisterdClientResponse>"
            Case "http://tempuri.org/Activate"
                body = "<ActivateResponse xmlns=""http://tempuri.org/""><ActivateResult>false</ActivateResult></ActivateResponse>"
            Case Else
                status = 500
                body = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>Unknown action</faultstring></soap:Fault>"
        End Select

        Dim bytes As Byte() = Encoding.UTF8.GetBytes(String.Format(Envelope, body))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub
End Module
