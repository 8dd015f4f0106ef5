' Stands in for the outside servers that WelroRen reaches over the network, on 127.0.0.1 only:
' - HTTP on --http-port (18080), also as an HTTP proxy (the start command sets http_proxy to it),
'   answering by host and path; a proxy client's https (CONNECT) gets a TLS tunnel with the
'   certificate --cert (PEM, its key beside it as .key; stubs/services.sh makes it for
'   www.peldavio.example and has Mono trust it) and the same answers inside:
'     /web_cep.php?cep=...&formato=xml   the CEP look-up of cep.republicavirtual.com.br (XML)
'     .../cep.asmx (SOAP 1.1, op "cep")  the wscep web service (setting WelroRen_wscep_wscep)
'     any other host: files from --www DIR/<host>/<path> (the updater's
'     https://www.peldavio.example/Updater/WelroRen/WelroRen.zip), and "/" of any such host
'     answers with a small page (the internet check, GET http://www.vendor.example)
'   both CEP services read the CEP table --ceps (ceps.txt: CEP|tipo|logradouro|bairro|cidade|UF).
' - the ticket panel on --panel-port (18081): each POST /<message> is shown on the console and
'   appended to <--out>/panel.log.
' - SMTP on --smtp-port (2525): each message is stored as <--out>/mail/<time>-<n>.eml.
' Start: dotnet ServicesStandIn.dll [--http-port N] [--panel-port N] [--smtp-port N] [--ceps FILE] [--www DIR] [--out DIR] [--cert FILE]
Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports System.Xml

Module Program
    Private ReadOnly Latin1 As Encoding = Encoding.Latin1
    Private Ceps As New Dictionary(Of String, String())
    Private WwwDir, OutDir As String
    Private MailCount As Integer
    Private TlsCert As X509Certificate2

    Function Main(args As String()) As Integer
        Dim httpPort = 18080, panelPort = 18081, smtpPort = 2525
        Dim cepFile = Path.Combine(AppContext.BaseDirectory, "ceps.txt")
        Dim certFile = Path.Combine(AppContext.BaseDirectory, "www.peldavio.example.crt")
        WwwDir = "www" : OutDir = "."
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--http-port" : httpPort = CInt(args(i + 1))
                Case "--panel-port" : panelPort = CInt(args(i + 1))
                Case "--smtp-port" : smtpPort = CInt(args(i + 1))
                Case "--ceps" : cepFile = args(i + 1)
                Case "--www" : WwwDir = args(i + 1)
                Case "--out" : OutDir = args(i + 1)
                Case "--cert" : certFile = args(i + 1)
            End Select
        Next
        WwwDir = Path.GetFullPath(WwwDir) : OutDir = Path.GetFullPath(OutDir)
        If File.Exists(certFile) Then TlsCert = X509Certificate2.CreateFromPemFile(certFile, Path.ChangeExtension(certFile, ".key"))
        For Each line In File.ReadAllLines(cepFile)
            Dim f = line.Split("|"c)
            If f.Length = 6 AndAlso Not line.StartsWith("#") Then Ceps(Digits(f(0))) = f
        Next
        Listen(httpPort, AddressOf WebRequestHandler)
        Listen(panelPort, AddressOf PanelHandler)
        Listen(smtpPort, AddressOf SmtpSession)
        Console.WriteLine("listening on 127.0.0.1: http " & httpPort & ", panel " & panelPort & ", smtp " & smtpPort & " (" & Ceps.Count & " CEPs)")
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Function Digits(s As String) As String
        Return New String(s.Where(AddressOf Char.IsDigit).ToArray())
    End Function

    Private Sub Listen(port As Integer, handler As Action(Of TcpClient))
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Dim th As New Thread(Sub()
                                 Do
                                     Dim c = l.AcceptTcpClient()
                                     ThreadPool.QueueUserWorkItem(Sub(o)
                                                                      Try
                                                                          handler(c)
                                                                      Catch ex As Exception
                                                                          Console.Error.WriteLine(port & ": " & ex.Message)
                                                                      Finally
                                                                          c.Close()
                                                                      End Try
                                                                  End Sub)
                                 Loop
                             End Sub) With {.IsBackground = True}
        th.Start()
    End Sub

    ' ---- HTTP ----

    Private Class HttpRequest
        Public Method, Host, Path, Query As String
        Public Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Body As Byte()
    End Class

    Private Function ReadLine(s As Stream) As String
        Dim sb As New StringBuilder()
        Do
            Dim b = s.ReadByte()
            If b < 0 Then Return If(sb.Length = 0, Nothing, sb.ToString())
            If b = 10 Then Return sb.ToString().TrimEnd(ChrW(13))
            sb.Append(ChrW(b))
        Loop
    End Function

    ' Reads one request; the target may be a path or, from a proxy client, an absolute URI or the
    ' host:port of a CONNECT.
    Private Function ReadRequest(s As Stream) As HttpRequest
        Dim first = ReadLine(s)
        If String.IsNullOrEmpty(first) Then Return Nothing
        Dim parts = first.Split(" "c)
        Dim r As New HttpRequest With {.Method = parts(0)}
        Do
            Dim h = ReadLine(s)
            If String.IsNullOrEmpty(h) Then Exit Do
            Dim c = h.IndexOf(":"c)
            If c > 0 Then r.Headers(h.Substring(0, c).Trim()) = h.Substring(c + 1).Trim()
        Loop
        Dim target = If(r.Method = "CONNECT", "https://" & parts(1), parts(1))
        Dim u = New Uri(If(target.StartsWith("/"), "http://" & If(r.Headers.GetValueOrDefault("Host"), "localhost") & target, target))
        r.Host = u.Host.ToLowerInvariant() : r.Path = Uri.UnescapeDataString(u.AbsolutePath) : r.Query = u.Query
        If r.Headers.GetValueOrDefault("Expect", "").ToLowerInvariant() = "100-continue" Then
            Dim cont = Latin1.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
            s.Write(cont, 0, cont.Length)
        End If
        Dim ms As New MemoryStream()
        If r.Headers.GetValueOrDefault("Transfer-Encoding", "").ToLowerInvariant() = "chunked" Then
            Do
                Dim size = Convert.ToInt32(ReadLine(s).Split(";"c)(0).Trim(), 16)
                If size = 0 Then ReadLine(s) : Exit Do
                CopyBytes(s, ms, size) : ReadLine(s)
            Loop
        Else
            CopyBytes(s, ms, CInt(r.Headers.GetValueOrDefault("Content-Length", "0")))
        End If
        r.Body = ms.ToArray()
        Return r
    End Function

    Private Sub CopyBytes(s As Stream, dest As Stream, count As Integer)
        Dim buf(8191) As Byte
        While count > 0
            Dim n = s.Read(buf, 0, Math.Min(buf.Length, count))
            If n <= 0 Then Exit While
            dest.Write(buf, 0, n) : count -= n
        End While
    End Sub

    Private Sub Respond(s As Stream, status As String, contentType As String, body As Byte())
        ' Each connection gets this one answer and is then closed, by the header here and by
        ' Listen once the handler returns; a real HTTP/1.1 server or proxy would keep it open for
        ' further requests.
        Dim head = "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf &
                   "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
        Dim hb = Latin1.GetBytes(head)
        s.Write(hb, 0, hb.Length) : s.Write(body, 0, body.Length) : s.Flush()
    End Sub

    Private Sub WebRequestHandler(c As TcpClient)
        Dim s As Stream = c.GetStream()
        Dim r = ReadRequest(s)
        If r IsNot Nothing AndAlso r.Method = "CONNECT" Then
            Dim ok = Latin1.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
            s.Write(ok, 0, ok.Length)
            Dim tls As New SslStream(s)
            ' Every CONNECT, whatever host:port it names, ends here with the one certificate
            ' loaded in Main, and no connection to that host is made; a real proxy only relays
            ' bytes and the client sees the destination's own certificate, so clients accept the
            ' tunnel only for host names that this certificate covers.
            tls.AuthenticateAsServer(TlsCert)
            s = tls : r = ReadRequest(s)
        End If
        If r Is Nothing Then Return
        Console.WriteLine(r.Method & " " & r.Host & r.Path & r.Query)
        ' Matched on the path alone, so the CEP look-up is answered under any host name, not only
        ' at the service's own host.
        If r.Path.EndsWith("/web_cep.php", StringComparison.OrdinalIgnoreCase) Then
            Dim q = Web.HttpUtility.ParseQueryString(r.Query)
            Respond(s, "200 OK", "text/xml; charset=utf-8", CepXml(q("cep")))
        ElseIf r.Path.EndsWith("/cep.asmx", StringComparison.OrdinalIgnoreCase) AndAlso r.Method = "POST" Then
            CepSoap(s, r.Body)
        Else
            ServeFile(s, r)
        End If
    End Sub

    ' The XML of the republicavirtual CEP service: <webservicecep> with resultado 1 when found, 0 if not.
    Private Function CepXml(cep As String) As Byte()
        Dim f As String() = Nothing
        Dim found = Ceps.TryGetValue(Digits(If(cep, "")), f)
        Dim ms As New MemoryStream()
        Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .Indent = True})
            w.WriteStartElement("webservicecep")
            w.WriteElementString("resultado", If(found, "1", "0"))
            w.WriteElementString("resultado_txt", If(found, "sucesso - cep completo", "sucesso - cep não encontrado"))
            w.WriteElementString("uf", If(found, f(5), ""))
            w.WriteElementString("cidade", If(found, f(4), ""))
            w.WriteElementString("bairro", If(found, f(3), ""))
            w.WriteElementString("tipo_logradouro", If(found, f(1), ""))
            w.WriteElementString("logradouro", If(found, f(2), ""))
            w.WriteEndElement()
        End Using
        Return ms.ToArray()
    End Function

    ' The wscep SOAP 1.1 service: cep(strcep) returns a DataSet (schema + diffgram, as ASMX writes
    ' one) whose first table has the columns Logradouro (type), Nome, bairro, cidade, uf; no row if
    ' the CEP is not in the table.
    Private Sub CepSoap(s As Stream, body As Byte())
        Dim req As New XmlDocument()
        req.Load(New MemoryStream(body))
        Dim node = req.GetElementsByTagName("strcep", "http://tempuri.org/")
        If node.Count = 0 Then
            Respond(s, "500 Internal Server Error", "text/xml; charset=utf-8", Encoding.UTF8.GetBytes(
                "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body><soap:Fault><faultcode>soap:Client</faultcode><faultstring>cep: strcep missing</faultstring></soap:Fault></soap:Body></soap:Envelope>"))
            Return
        End If
        Dim ds As New DataSet("NewDataSet")
        Dim t = ds.Tables.Add("Table")
        For Each col In {"Logradouro", "Nome", "bairro", "cidade", "uf"} : t.Columns.Add(col) : Next
        Dim f As String() = Nothing
        If Ceps.TryGetValue(Digits(node(0).InnerText), f) Then t.Rows.Add(f(1), f(2), f(3), f(4), f(5))
        ds.AcceptChanges()
        Const soapNs = "http://schemas.xmlsoap.org/soap/envelope/"
        Dim ms As New MemoryStream()
        Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", soapNs)
            w.WriteStartElement("soap", "Body", soapNs)
            w.WriteStartElement("cepResponse", "http://tempuri.org/")
            w.WriteStartElement("cepResult", "http://tempuri.org/")
            ds.WriteXmlSchema(w)
            ds.WriteXml(w, XmlWriteMode.DiffGram)
            w.WriteEndElement() : w.WriteEndElement() : w.WriteEndElement() : w.WriteEndElement()
        End Using
        Respond(s, "200 OK", "text/xml; charset=utf-8", ms.ToArray())
    End Sub

    ' Files of the fixed hosts from <www>/<host>/<path>; "/" answers with a small page.
    Private Sub ServeFile(s As Stream, r As HttpRequest)
        Dim root = Path.Combine(WwwDir, r.Host)
        Dim file = Path.GetFullPath(Path.Combine(root, r.Path.TrimStart("/"c)))
        If file.StartsWith(root & Path.DirectorySeparatorChar) AndAlso IO.File.Exists(file) Then
            Respond(s, "200 OK", If(file.EndsWith(".html"), "text/html", "application/octet-stream"), IO.File.ReadAllBytes(file))
        ElseIf r.Path = "/" Then
            ' The root of any host name answers 200 even with no folder for it, so a reachability
            ' check passes whatever host it asks for.
            Respond(s, "200 OK", "text/html; charset=utf-8", Encoding.UTF8.GetBytes("<html><body>" & r.Host & "</body></html>"))
        Else
            Respond(s, "404 Not Found", "text/plain", Encoding.UTF8.GetBytes("not found: " & r.Host & r.Path))
        End If
    End Sub

    ' ---- ticket panel ----

    Private ReadOnly PanelLock As New Object()

    Private Sub PanelHandler(c As TcpClient)
        Dim s = c.GetStream()
        Dim r = ReadRequest(s)
        If r Is Nothing Then Return
        Dim msg = r.Path.TrimStart("/"c)
        Dim line = Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & msg & vbTab & Encoding.UTF8.GetString(r.Body)
        SyncLock PanelLock
            Console.WriteLine("PAINEL: " & msg)
            File.AppendAllText(Path.Combine(OutDir, "panel.log"), line & vbLf)
        End SyncLock
        Respond(s, "200 OK", "text/plain; charset=utf-8", Encoding.UTF8.GetBytes(msg))
    End Sub

    ' ---- SMTP ----

    Private Sub SmtpSession(c As TcpClient)
        Dim s = c.GetStream()
        Dim send = Sub(line As String)
                       Dim b = Latin1.GetBytes(line & vbCrLf)
                       s.Write(b, 0, b.Length)
                   End Sub
        send("220 127.0.0.1 ESMTP WelroRen stand-in")
        Do
            Dim line = ReadLine(s)
            If line Is Nothing Then Return
            Dim cmd = line.Split(" "c)(0).ToUpperInvariant()
            Select Case cmd
                Case "EHLO" : send("250-127.0.0.1") : send("250-8BITMIME") : send("250 AUTH PLAIN LOGIN")
                ' MAIL and RCPT take any address, and nothing of the envelope is kept; only the
                ' DATA text reaches the .eml file, so Bcc recipients, which real servers deliver
                ' from RCPT alone, leave no trace.
                Case "HELO", "MAIL", "RCPT", "RSET", "NOOP" : send("250 OK")
                Case "AUTH"
                    ' Any account is taken: AUTH LOGIN asks for user and password, AUTH PLAIN may carry them.
                    If line.ToUpperInvariant().StartsWith("AUTH LOGIN") Then
                        send("334 VXNlcm5hbWU6") : ReadLine(s) : send("334 UGFzc3dvcmQ6") : ReadLine(s)
                    ElseIf line.Split(" "c).Length < 3 Then
                        send("334 ") : ReadLine(s)
                    End If
                    send("235 OK")
                Case "DATA"
                    send("354 end with <CRLF>.<CRLF>")
                    Dim msg As New StringBuilder()
                    Do
                        Dim d = ReadLine(s)
                        If d Is Nothing OrElse d = "." Then Exit Do
                        msg.Append(If(d.StartsWith(".."), d.Substring(1), d)).Append(vbCrLf)
                    Loop
                    Dim dir = Path.Combine(OutDir, "mail")
                    Directory.CreateDirectory(dir)
                    Dim name = Path.Combine(dir, Now.ToString("yyyyMMdd-HHmmss") & "-" & Interlocked.Increment(MailCount) & ".eml")
                    File.WriteAllBytes(name, Latin1.GetBytes(msg.ToString()))
                    Console.WriteLine("MAIL: " & name)
                    send("250 OK stored")
                Case "QUIT" : send("221 bye") : Return
                ' Commands a real server may support, such as STARTTLS or VRFY, get 502 here; EHLO
                ' does not offer STARTTLS either, so a client that requires it cannot go on.
                Case Else : send("502 not implemented")
            End Select
        Loop
    End Sub
End Module
