' Stand-in for the mail server named by the company's EmailHost. The program's senders use
' System.Net.Mail.SmtpClient on port 587 with EnableSsl (STARTTLS, TLS 1.0 on Mono) and a login
' (From / EmailPassword). This server speaks that SMTP on 127.0.0.1: EHLO, STARTTLS, AUTH LOGIN or
' PLAIN (only the user and password it is started with pass, anything else gets 535), MAIL, RCPT,
' DATA, RSET, NOOP, QUIT. Each message is stored as <folder>/<n>.eml (envelope in X-Envelope-From /
' X-Envelope-To), and its parts are unpacked into <folder>/<n>/: the text as body.txt, every
' attachment under its own file name.
' The TLS certificate is made on the first start: <folder>/ca.pem (the CA to trust, e.g.
' "cert-sync --user <folder>/ca.pem" for Mono) and <folder>/server.pfx (for "localhost", the name the
' company's EmailHost must then hold); later starts reuse them.
' Start: dotnet run --project stubs/MailServer <port> <user> <password> [folder]   (default folder ./mail)
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

Module Program

    Private ReadOnly Latin1 As Encoding = Encoding.Latin1
    Private Folder As String
    Private User As String
    Private Password As String
    Private Certificate As X509Certificate2
    Private ReadOnly Counter As New Object

    <Runtime.InteropServices.DllImport("libc", EntryPoint:="setenv")>
    Private Function SetEnv(name As String, value As String, overwrite As Integer) As Integer
    End Function

    Sub Main(args As String())
        ' Mono's SmtpClient offers TLS 1.0 only; openssl.cnf beside the server allows it. OpenSSL reads
        ' OPENSSL_CONF when it starts, that is at the first TLS or certificate work below.
        SetEnv("OPENSSL_CONF", Path.Combine(AppContext.BaseDirectory, "openssl.cnf"), 1)
        If args.Length < 3 Then
            Console.WriteLine("usage: MailServer <port> <user> <password> [folder]")
            Environment.Exit(2)
        End If
        Dim port As Integer = CInt(args(0))
        User = args(1)
        Password = args(2)
        Folder = Path.GetFullPath(If(args.Length > 3, args(3), "mail"))
        Directory.CreateDirectory(Folder)
        Certificate = LoadOrCreateCertificate()

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Mail server stand-in listening on 127.0.0.1:" & port & " (STARTTLS, AUTH as " & User & "), messages in " & Folder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Function LoadOrCreateCertificate() As X509Certificate2
        Dim pfx As String = Path.Combine(Folder, "server.pfx")
        If File.Exists(pfx) Then Return X509CertificateLoader.LoadPkcs12FromFile(pfx, "")
        Using caKey As RSA = RSA.Create(2048), key As RSA = RSA.Create(2048)
            Dim caReq As New CertificateRequest("CN=Mail server stand-in CA", caKey, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
            caReq.CertificateExtensions.Add(New X509BasicConstraintsExtension(True, False, 0, True))
            caReq.CertificateExtensions.Add(New X509KeyUsageExtension(X509KeyUsageFlags.KeyCertSign Or X509KeyUsageFlags.CrlSign, True))
            caReq.CertificateExtensions.Add(New X509SubjectKeyIdentifierExtension(caReq.PublicKey, False))
            Using ca As X509Certificate2 = caReq.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(10))
                Dim req As New CertificateRequest("CN=localhost", key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
                Dim san As New SubjectAlternativeNameBuilder()
                san.AddDnsName("localhost")
                req.CertificateExtensions.Add(san.Build())
                req.CertificateExtensions.Add(New X509BasicConstraintsExtension(False, False, 0, False))
                req.CertificateExtensions.Add(New X509KeyUsageExtension(X509KeyUsageFlags.DigitalSignature Or X509KeyUsageFlags.KeyEncipherment, False))
                req.CertificateExtensions.Add(New X509EnhancedKeyUsageExtension(New OidCollection From {New Oid("1.3.6.1.5.5.7.3.1")}, False))
                req.CertificateExtensions.Add(X509AuthorityKeyIdentifierExtension.CreateFromCertificate(ca, True, False))
                Dim serial As Byte() = RandomNumberGenerator.GetBytes(8)
                serial(0) = CByte(serial(0) And &H7F)
                Using leaf As X509Certificate2 = req.Create(ca, DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(5), serial)
                    Using withKey As X509Certificate2 = leaf.CopyWithPrivateKey(key)
                        File.WriteAllText(Path.Combine(Folder, "ca.pem"), ca.ExportCertificatePem())
                        File.WriteAllBytes(pfx, withKey.Export(X509ContentType.Pfx, ""))
                    End Using
                End Using
            End Using
        End Using
        Return X509CertificateLoader.LoadPkcs12FromFile(pfx, "")
    End Function

    Private Sub Serve(client As TcpClient)
        Dim stream As Stream = client.GetStream()
        Dim reader As New StreamReader(stream, Latin1)
        Dim tls As Boolean = False, authed As Boolean = False
        Dim mailFrom As String = Nothing
        Dim rcpts As New List(Of String)
        Dim Send = Sub(line As String)
                       Dim b As Byte() = Latin1.GetBytes(line & vbCrLf)
                       stream.Write(b, 0, b.Length)
                       stream.Flush()
                   End Sub
        Try
            Send("220 localhost ESMTP mail server stand-in")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Console.WriteLine("C: " & If(line.StartsWith("AUTH", StringComparison.OrdinalIgnoreCase), "AUTH ...", line))
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                Select Case verb
                    Case "EHLO"
                        Send("250-localhost")
                        If tls Then Send("250-AUTH LOGIN PLAIN") Else Send("250-STARTTLS")
                        Send("250 8BITMIME")
                    Case "HELO"
                        Send("250 localhost")
                    Case "STARTTLS"
                        Send("220 2.0.0 Ready to start TLS")
                        Dim ssl As New SslStream(stream, False)
                        ssl.AuthenticateAsServer(New SslServerAuthenticationOptions With {
                            .ServerCertificate = Certificate,
                            .EnabledSslProtocols = SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12 Or SslProtocols.Tls13})
                        Console.WriteLine("TLS: " & ssl.SslProtocol.ToString & " " & ssl.NegotiatedCipherSuite.ToString)
                        stream = ssl
                        reader = New StreamReader(stream, Latin1)
                        tls = True
                        authed = False
                    Case "AUTH"
                        Dim parts As String() = line.Split(" "c)
                        Dim u As String = Nothing, p As String = Nothing
                        If Not tls Then
                            Send("530 5.7.0 Must issue a STARTTLS command first")
                            Continue Do
                        ElseIf parts.Length > 1 AndAlso parts(1).ToUpperInvariant() = "LOGIN" Then
                            If parts.Length > 2 Then
                                u = FromBase64(parts(2))
                            Else
                                Send("334 VXNlcm5hbWU6")
                                u = FromBase64(reader.ReadLine())
                            End If
                            Send("334 UGFzc3dvcmQ6")
                            p = FromBase64(reader.ReadLine())
                        ElseIf parts.Length > 1 AndAlso parts(1).ToUpperInvariant() = "PLAIN" Then
                            Dim data As String
                            If parts.Length > 2 Then
                                data = FromBase64(parts(2))
                            Else
                                Send("334 ")
                                data = FromBase64(reader.ReadLine())
                            End If
                            Dim fields As String() = data.Split(ChrW(0))
                            If fields.Length = 3 Then u = fields(1) : p = fields(2)
                        Else
                            Send("504 5.5.4 Unrecognized authentication type")
                            Continue Do
                        End If
                        ' A second AUTH in the same session is handled like the first, so it can
                        ' log in again or drop back to 535. SMTP servers normally answer 503 to
                        ' AUTH once a login has succeeded.
                        If u = User AndAlso p = Password Then
                            authed = True
                            Send("235 2.7.0 Authentication successful")
                        Else
                            Console.WriteLine("Refused login for " & u)
                            Send("535 5.7.8 Authentication credentials invalid")
                        End If
                    Case "MAIL"
                        If Not authed Then
                            Send("530 5.7.0 Authentication required")
                        Else
                            mailFrom = AddressOf_(line)
                            rcpts.Clear()
                            Send("250 2.1.0 Ok")
                        End If
                    Case "RCPT"
                        If mailFrom Is Nothing Then
                            Send("503 5.5.1 Need MAIL command")
                        Else
                            rcpts.Add(AddressOf_(line))
                            Send("250 2.1.5 Ok")
                        End If
                    Case "DATA"
                        If rcpts.Count = 0 Then
                            Send("503 5.5.1 Need RCPT command")
                            Continue Do
                        End If
                        Send("354 End data with <CR><LF>.<CR><LF>")
                        Dim message As New StringBuilder()
                        Do
                            Dim l As String = reader.ReadLine()
                            If l Is Nothing OrElse l = "." Then Exit Do
                            If l.StartsWith("..") Then l = l.Substring(1)
                            message.Append(l).Append(vbCrLf)
                        Loop
                        ' Unlike a real mail server, nothing is delivered or relayed and no
                        ' Received trace header is added. The message is only written under
                        ' Folder, with the envelope put in front as X-Envelope-From and
                        ' X-Envelope-To lines.
                        Dim n As Integer = Store(mailFrom, rcpts, message.ToString())
                        Send("250 2.0.0 Ok: queued as " & n)
                        mailFrom = Nothing
                        rcpts.Clear()
                    Case "RSET"
                        mailFrom = Nothing
                        rcpts.Clear()
                        Send("250 2.0.0 Ok")
                    Case "NOOP"
                        Send("250 2.0.0 Ok")
                    Case "QUIT"
                        Send("221 2.0.0 Bye")
                        Exit Do
                    Case Else
                        Send("502 5.5.2 Command not recognized")
                End Select
            Loop
        Catch ex As Exception
            Console.WriteLine("Error: " & ex.Message)
        Finally
            client.Close()
        End Try
    End Sub

    Private Function FromBase64(s As String) As String
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(If(s, "").Trim()))
        Catch ex As FormatException
            Return ""
        End Try
    End Function

    ' "MAIL FROM:<a@b>" / "RCPT TO:<a@b>" -> a@b
    Private Function AddressOf_(line As String) As String
        Dim s As String = line.Substring(line.IndexOf(":"c) + 1).Trim()
        Dim a As Integer = s.IndexOf("<"c), b As Integer = s.IndexOf(">"c)
        If a >= 0 AndAlso b > a Then Return s.Substring(a + 1, b - a - 1)
        Return s.Split(" "c)(0)
    End Function

    Private Function Store(from As String, rcpts As List(Of String), message As String) As Integer
        Dim n As Integer
        SyncLock Counter
            n = Directory.GetFiles(Folder, "*.eml").Length + 1
            File.WriteAllBytes(Path.Combine(Folder, n & ".eml"), Latin1.GetBytes("X-Envelope-From: " & from & vbCrLf & "X-Envelope-To: " & String.Join(", ", rcpts) & vbCrLf & message))
        End SyncLock
        Dim dir As String = Path.Combine(Folder, n.ToString())
        Directory.CreateDirectory(dir)
        Try
            SavePart(message, dir)
        Catch ex As Exception
            Console.WriteLine("Could not unpack message " & n & ": " & ex.Message)
        End Try
        Console.WriteLine("Stored message " & n & " from " & from & " to " & String.Join(", ", rcpts))
        Return n
    End Function

    ' Writes a MIME entity's leaves: attachments under their names, text into body.txt.
    Private Sub SavePart(entity As String, dir As String)
        Dim split As Integer = entity.IndexOf(vbCrLf & vbCrLf)
        Dim head As String = If(split < 0, entity, entity.Substring(0, split))
        Dim body As String = If(split < 0, "", entity.Substring(split + 4))
        Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim last As String = Nothing
        For Each h As String In head.Split({vbCrLf}, StringSplitOptions.None)
            If (h.StartsWith(" ") OrElse h.StartsWith(vbTab)) AndAlso last IsNot Nothing Then
                headers(last) &= " " & h.Trim()
            ElseIf h.Contains(":"c) Then
                last = h.Substring(0, h.IndexOf(":"c)).Trim()
                headers(last) = h.Substring(h.IndexOf(":"c) + 1).Trim()
            End If
        Next
        Dim contentType As String = If(headers.ContainsKey("Content-Type"), headers("Content-Type"), "text/plain")
        If contentType.StartsWith("multipart/", StringComparison.OrdinalIgnoreCase) Then
            Dim boundary As String = "--" & Param(contentType, "boundary")
            Dim pieces As String() = body.Split({boundary}, StringSplitOptions.None)
            For i As Integer = 1 To pieces.Length - 1
                Dim piece As String = pieces(i)
                If piece.StartsWith("--") Then Exit For
                If piece.StartsWith(vbCrLf) Then piece = piece.Substring(2)
                If piece.EndsWith(vbCrLf) Then piece = piece.Substring(0, piece.Length - 2)
                SavePart(piece, dir)
            Next
            Return
        End If
        Dim transfer As String = If(headers.ContainsKey("Content-Transfer-Encoding"), headers("Content-Transfer-Encoding").ToLowerInvariant(), "")
        Dim data As Byte()
        If transfer = "base64" Then
            data = Convert.FromBase64String(body.Replace(vbCrLf, "").Trim())
        ElseIf transfer = "quoted-printable" Then
            data = FromQuotedPrintable(body)
        Else
            data = Latin1.GetBytes(body)
        End If
        Dim name As String = Param(If(headers.ContainsKey("Content-Disposition"), headers("Content-Disposition"), ""), "filename")
        If name = "" Then name = Param(contentType, "name")
        If name <> "" Then
            File.WriteAllBytes(Path.Combine(dir, Path.GetFileName(name)), data)
        Else
            Dim charset As String = Param(contentType, "charset")
            Dim enc As Encoding = Encoding.UTF8
            Try
                If charset <> "" Then enc = Encoding.GetEncoding(charset)
            Catch ex As ArgumentException
            End Try
            File.AppendAllText(Path.Combine(dir, "body.txt"), enc.GetString(data))
        End If
    End Sub

    Private Function Param(header As String, name As String) As String
        For Each p As String In header.Split(";"c)
            Dim kv As String = p.Trim()
            If kv.StartsWith(name & "=", StringComparison.OrdinalIgnoreCase) Then Return kv.Substring(name.Length + 1).Trim().Trim(""""c)
        Next
        Return ""
    End Function

    Private Function FromQuotedPrintable(s As String) As Byte()
        Dim result As New List(Of Byte)
        Dim i As Integer = 0
        Do While i < s.Length
            If s(i) = "="c AndAlso i + 2 < s.Length Then
                If s.Substring(i + 1, 2) = vbCrLf Then
                    i += 3
                    Continue Do
                End If
                Dim b As Byte
                If Byte.TryParse(s.Substring(i + 1, 2), Globalization.NumberStyles.HexNumber, Nothing, b) Then
                    result.Add(b)
                    i += 3
                    Continue Do
                End If
            End If
            result.Add(CByte(AscW(s(i)) And &HFF))
            i += 1
        Loop
        Return result.ToArray()
    End Function

End Module
