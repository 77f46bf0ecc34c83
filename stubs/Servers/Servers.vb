' Stands in for the servers RalviNex talks to, on 127.0.0.1 only:
' - the licence web service (contract VerifySoftwareSoap, SOAP 1.1 at http://127.0.0.1:8731/VerifySoftware.asmx),
'   which refuses every key: VerifyUser answers False, ActivateUser a refusal text (never an edition code);
' - the web page of the internet check: as the HTTP proxy named in app.config it answers a GET for any page;
' - the mail servers (smtp.mail.yahoo.com, smtp.live.com, smtp.gmail.com mapped to 127.0.0.1; SMTP on port
'   2525 with STARTTLS and AUTH LOGIN/PLAIN), storing each message it is given as a .eml file.
' Usage: mono Servers.exe <certificate.pfx> <mail folder>
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports System.Xml

Module Servers

    Const HttpPort As Integer = 8731
    Const SmtpPort As Integer = 2525
    Const Refusal As String = "The activation key is not valid for this trial key."

    ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Dim certificate As X509Certificate2
    Dim mailFolder As String

    Sub Main(ByVal args() As String)
        certificate = New X509Certificate2(args(0), "")
        mailFolder = args(1)
        Directory.CreateDirectory(mailFolder)

        Dim http As New TcpListener(IPAddress.Loopback, HttpPort)
        Dim smtp As New TcpListener(IPAddress.Loopback, SmtpPort)
        http.Start()
        smtp.Start()
        Console.WriteLine("servers: http 127.0.0.1:{0}, smtp 127.0.0.1:{1}, mail in {2}", HttpPort, SmtpPort, mailFolder)
        Dim smtpThread As New Thread(Sub() Accept(smtp, AddressOf ServeSmtp))
        smtpThread.Start()
        Accept(http, AddressOf ServeHttp)
    End Sub

    Sub Accept(ByVal listener As TcpListener, ByVal serve As Action(Of Stream))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(
                Sub()
                    Try
                        serve(client.GetStream())
                    Catch ex As Exception
                        Console.Error.WriteLine("servers: " & ex.Message)
                    Finally
                        client.Close()
                    End Try
                End Sub)
        Loop
    End Sub

    ' One CRLF-ended line of bytes, Nothing at the end of the stream
    Function ReadLine(ByVal s As Stream) As String
        Dim line As New MemoryStream()
        Do
            Dim b As Integer = s.ReadByte()
            If b < 0 Then
                If line.Length = 0 Then Return Nothing
                Exit Do
            End If
            If b = 10 Then Exit Do
            line.WriteByte(CByte(b))
        Loop
        Return Latin1.GetString(line.ToArray()).TrimEnd(ChrW(13))
    End Function

    Sub Write(ByVal s As Stream, ByVal text As String)
        Dim bytes() As Byte = Latin1.GetBytes(text)
        s.Write(bytes, 0, bytes.Length)
        s.Flush()
    End Sub

    '--- HTTP: the licence web service and the proxied page of the internet check

    Sub ServeHttp(ByVal s As Stream)
        Dim requestLine As String = ReadLine(s)
        If requestLine Is Nothing Then Return
        Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Do
            Dim line As String = ReadLine(s)
            If String.IsNullOrEmpty(line) Then Exit Do
            Dim colon As Integer = line.IndexOf(":"c)
            If colon > 0 Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
        Loop
        If headers.ContainsKey("Expect") Then Write(s, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)

        Dim body() As Byte = New Byte() {}
        If headers.ContainsKey("Content-Length") Then
            ReDim body(CInt(headers("Content-Length")) - 1)
            Dim read As Integer = 0
            While read < body.Length
                Dim n As Integer = s.Read(body, read, body.Length - read)
                If n <= 0 Then Exit While
                read += n
            End While
        End If

        Dim method As String = requestLine.Split(" "c)(0)
        If method = "POST" AndAlso headers.ContainsKey("SOAPAction") Then
            Dim status As String = "200 OK"
            Dim reply As String
            Try
                reply = SoapReply(Encoding.UTF8.GetString(body))
            Catch ex As Exception
                status = "500 Internal Server Error"
                reply = SoapFault(ex.Message)
            End Try
            Respond(s, status, "text/xml; charset=utf-8", reply)
        ElseIf method = "GET" OrElse method = "HEAD" Then
            ' Every GET or HEAD gets the same fixed page, whatever URL is asked for. A real HTTP
            ' proxy would fetch the requested page from its origin server.
            Respond(s, "200 OK", "text/html; charset=utf-8", "<html><body>RalviNex servers stand-in</body></html>")
        Else
            Respond(s, "405 Method Not Allowed", "text/plain", "")
        End If
    End Sub

    Sub Respond(ByVal s As Stream, ByVal status As String, ByVal contentType As String, ByVal body As String)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
        Write(s, "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf &
              "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        s.Write(bytes, 0, bytes.Length)
        s.Flush()
    End Sub

    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNs As String = "http://verify.example/"

    ' Answers VerifyUser / ActivateUser of VerifySoftwareSoap; every key is refused
    Function SoapReply(ByVal request As String) As String
        Dim doc As New XmlDocument()
        doc.LoadXml(request)
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("s", SoapNs)
        ns.AddNamespace("v", ServiceNs)
        Dim op As XmlElement = doc.SelectSingleNode("/s:Envelope/s:Body/v:*", ns)
        If op Is Nothing Then Throw New InvalidOperationException("No operation in the request")
        Dim trailKey As XmlNode = op.SelectSingleNode("v:trailKey", ns)
        Dim userKey As XmlNode = op.SelectSingleNode("v:userKey", ns)
        Console.WriteLine("servers: {0} trailKey=""{1}"" userKey=""{2}"" refused", op.LocalName,
                          If(trailKey Is Nothing, "", trailKey.InnerText), If(userKey Is Nothing, "", userKey.InnerText))

        Dim result As String
        Select Case op.LocalName
            Case "VerifyUser"
                result = "false"
            Case "ActivateUser"
                result = Refusal
            Case Else
                Throw New InvalidOperationException("Unknown operation " & op.LocalName)
        End Select
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
               "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" &
               "<" & op.LocalName & "Response xmlns=""" & ServiceNs & """>" &
               "<" & op.LocalName & "Result>" & SecurityElementEscape(result) & "</" & op.LocalName & "Result>" &
               "</" & op.LocalName & "Response></soap:Body></soap:Envelope>"
    End Function

    Function SoapFault(ByVal message As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
               "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault>" &
               "<faultcode>soap:Client</faultcode><faultstring>" & SecurityElementEscape(message) & "</faultstring>" &
               "</soap:Fault></soap:Body></soap:Envelope>"
    End Function

    Function SecurityElementEscape(ByVal text As String) As String
        Return System.Security.SecurityElement.Escape(text)
    End Function

    '--- SMTP: STARTTLS, AUTH LOGIN/PLAIN, MAIL/RCPT/DATA; each message becomes a .eml file

    Sub ServeSmtp(ByVal s As Stream)
        Dim secure As Boolean = False
        Write(s, "220 127.0.0.1 ESMTP RalviNex servers stand-in" & vbCrLf)
        Do
            Dim line As String = ReadLine(s)
            If line Is Nothing Then Return
            Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
            Dim arg As String = If(line.Length > verb.Length, line.Substring(verb.Length + 1), "")
            Select Case verb
                Case "EHLO"
                    Write(s, "250-127.0.0.1 Hello " & arg & vbCrLf &
                          If(secure, "", "250-STARTTLS" & vbCrLf) &
                          "250-AUTH LOGIN PLAIN" & vbCrLf & "250 8BITMIME" & vbCrLf)
                Case "HELO"
                    Write(s, "250 127.0.0.1" & vbCrLf)
                Case "STARTTLS"
                    Write(s, "220 Ready to start TLS" & vbCrLf)
                    Dim ssl As New SslStream(s, False)
                    ssl.AuthenticateAsServer(certificate, False, SslProtocols.Tls12 Or SslProtocols.Tls11 Or SslProtocols.Tls, False)
                    s = ssl
                    secure = True
                Case "AUTH"
                    Dim parts() As String = arg.Split(" "c)
                    Dim user As String
                    If parts(0).ToUpperInvariant() = "LOGIN" Then
                        If parts.Length > 1 Then
                            user = parts(1)
                        Else
                            Write(s, "334 VXNlcm5hbWU6" & vbCrLf)
                            user = ReadLine(s)
                        End If
                        Write(s, "334 UGFzc3dvcmQ6" & vbCrLf)
                        ReadLine(s)
                        user = Encoding.UTF8.GetString(Convert.FromBase64String(user))
                    ElseIf parts(0).ToUpperInvariant() = "PLAIN" Then
                        Dim token As String
                        If parts.Length > 1 Then
                            token = parts(1)
                        Else
                            Write(s, "334 " & vbCrLf)
                            token = ReadLine(s)
                        End If
                        user = Encoding.UTF8.GetString(Convert.FromBase64String(token)).Split(ChrW(0))(1)
                    Else
                        Write(s, "504 Unrecognized authentication type" & vbCrLf)
                        Continue Do
                    End If
                    Console.WriteLine("servers: smtp login " & user)
                    Write(s, "235 Authentication successful" & vbCrLf)
                ' Sender and recipient addresses are acknowledged without any check and kept
                ' nowhere. No order of commands is enforced either, so DATA works even without
                ' MAIL or RCPT. A real server rejects commands sent out of sequence with 503 and
                ' delivers to the recipients it was given.
                Case "MAIL", "RCPT", "RSET", "NOOP"
                    Write(s, "250 OK" & vbCrLf)
                Case "DATA"
                    Write(s, "354 End data with <CR><LF>.<CR><LF>" & vbCrLf)
                    Dim message As New StringBuilder()
                    Do
                        Dim dataLine As String = ReadLine(s)
                        If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                        If dataLine.StartsWith(".") Then dataLine = dataLine.Substring(1)
                        message.Append(dataLine).Append(vbCrLf)
                    Loop
                    Dim file As String = Path.Combine(mailFolder, Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".eml")
                    System.IO.File.WriteAllBytes(file, Latin1.GetBytes(message.ToString()))
                    Console.WriteLine("servers: stored " & file)
                    ' The message is only written to the mail folder. It is never relayed or
                    ' delivered as a real SMTP server would do.
                    Write(s, "250 OK: message stored" & vbCrLf)
                Case "QUIT"
                    Write(s, "221 Bye" & vbCrLf)
                    Return
                Case Else
                    Write(s, "502 Command not implemented" & vbCrLf)
            End Select
        Loop
    End Sub

End Module
