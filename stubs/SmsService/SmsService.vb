' Stands in for the SMS web service (SmsV2, namespace http://www.sms-webservice.ir) that the program
' calls through com/payam_resan/www/Reference.vb: a SOAP 1.1 server on 127.0.0.1 answering the two
' calls the program makes, GeCredit and SendMessage, keeping a credit and logging each message.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

''' <summary>The server: SmsService.exe [port] [user] [password] [credit] [log file]. Credit is in
''' message parts; negative results are failure codes (BadLogin, LowCredit, BadRecipient).</summary>
Module SmsService
    ''' <summary>
    ''' Operation elements and their arguments are looked up in this namespace, and the SOAPAction
    ''' header must equal it plus "/" and the operation name.
    ''' </summary>
    Const Ns = "http://www.sms-webservice.ir"
    Const SoapNs = "http://schemas.xmlsoap.org/soap/envelope/"
    Const BadLogin As Long = -1, LowCredit As Long = -2, BadRecipient As Long = -3

    ''' <summary>
    ''' Requests are served one at a time by the loop in Main, so credit and lastId are never
    ''' updated by two requests at once; both last only while the process runs, with lastId reloaded
    ''' from the log at start.
    ''' </summary>
    Dim user, pass, logPath As String
    Dim credit, lastId As Long

    ''' <summary>
    ''' Bad port or credit arguments return 2 before the listener starts; the path is made absolute
    ''' so every later append goes to the same file.
    ''' </summary>
    Function Main(ByVal args() As String) As Integer
        Dim port As Integer
        Try
            port = If(args.Length > 0, Integer.Parse(args(0), CultureInfo.InvariantCulture), 8091)
            user = If(args.Length > 1, args(1), "smsuser")
            pass = If(args.Length > 2, args(2), "smspass")
            credit = If(args.Length > 3, Long.Parse(args(3), CultureInfo.InvariantCulture), 1000)
        Catch ex As Exception
            Console.Error.WriteLine("usage: SmsService.exe [port] [user] [password] [credit] [log file]")
            Return 2
        End Try
        logPath = Path.GetFullPath(If(args.Length > 4, args(4), "sms.log"))
        lastId = LastLoggedId()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("listening on http://127.0.0.1:" & port & "/")
        ' Each request is wrapped in its own Try, so a failure writing one response is printed and
        ' the loop goes on to the next request.
        Do
            Dim ctx = listener.GetContext()
            Try
                Serve(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Function

    Sub Serve(ByVal ctx As HttpListenerContext)
        Dim body As String
        ctx.Response.StatusCode = 200
        Try
            body = Answer(ctx.Request)
        Catch ex As Exception
            ' Malformed XML and the ArgumentExceptions thrown by Answer are reported as
            ' soap:Client faults, anything else as soap:Server, both with status 500.
            Dim client = TypeOf ex Is ArgumentException OrElse TypeOf ex Is XmlException
            ctx.Response.StatusCode = 500
            body = Envelope("<soap:Fault><faultcode>soap:" & If(client, "Client", "Server") & "</faultcode><faultstring>" &
                            SecurityElement.Escape(ex.Message) & "</faultstring><detail /></soap:Fault>")
        End Try
        ' The length is taken from the encoded bytes, not the characters, because Persian text
        ' takes two bytes a character in UTF-8.
        Dim bytes = New UTF8Encoding(False).GetBytes(body)
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Function Answer(ByVal req As HttpListenerRequest) As String
        If req.HttpMethod <> "POST" OrElse Not If(req.ContentType, "").StartsWith("text/xml") Then
            Throw New ArgumentException("expected a POST with Content-Type text/xml")
        End If
        Dim doc As New XmlDocument
        doc.Load(req.InputStream)
        Dim nsm As New XmlNamespaceManager(doc.NameTable)
        nsm.AddNamespace("soap", SoapNs)
        nsm.AddNamespace("s", Ns)
        Dim op = doc.SelectSingleNode("/soap:Envelope/soap:Body/s:*", nsm)
        If op Is Nothing Then Throw New ArgumentException("no operation of " & Ns & " in the SOAP body")
        ' The client may quote the header, so "\"ns/SendMessage\"" and ns/SendMessage both match
        ' once the quotes are trimmed.
        If If(req.Headers("SOAPAction"), "").Trim(""""c) <> Ns & "/" & op.LocalName Then
            Throw New ArgumentException("SOAPAction does not match " & op.LocalName)
        End If
        Dim arg = Function(name As String) op.SelectSingleNode("s:" & name, nsm)?.InnerText
        Dim ok = arg("Username") = user AndAlso arg("PassWord") = pass
        Dim result As String
        Select Case op.LocalName
            Case "GeCredit"
                ' Credit is sent as an xsd double, so 1000 goes out as "1000" and a bad login as
                ' "-1".
                result = XmlConvert.ToString(CDbl(If(ok, credit, BadLogin)))
            Case "SendMessage"
                Dim text = If(arg("MessageBodie"), ""), sender = If(arg("SenderNumber"), "")
                result = ""
                ' One <long> comes back per recipient, in order; with a bad login each of them is
                ' -1, and nothing is logged or charged.
                For Each r As XmlNode In op.SelectNodes("s:RecipientNumbers/s:string", nsm)
                    result &= "<long>" & If(ok, Send(r.InnerText.Trim(), sender, text), BadLogin) & "</long>"
                Next
            Case Else
                Throw New ArgumentException("unknown operation " & op.LocalName)
        End Select
        Return Envelope("<" & op.LocalName & "Response xmlns=""" & Ns & """><" & op.LocalName & "Result>" & result &
                        "</" & op.LocalName & "Result></" & op.LocalName & "Response>")
    End Function

    Function Send(ByVal recipient As String, ByVal sender As String, ByVal text As String) As Long
        If Not Regex.IsMatch(recipient, "^\+?[0-9]+$") Then Return BadRecipient
        ' ASCII text counts as 7-bit GSM (160 a part, 153 when split), other text (Persian) as UCS-2 (70, 67).
        Dim ascii = text.All(Function(c) AscW(c) < 128)
        ' For example, 200 ASCII characters need Ceiling(200 / 153) = 2 parts, while 71 Persian
        ' characters need Ceiling(71 / 67) = 2.
        Dim parts = If(text.Length <= If(ascii, 160, 70), 1L, CLng(Math.Ceiling(text.Length / If(ascii, 153, 67))))
        ' With credit 1 and a 2-part message the result is LowCredit, and neither the log nor the
        ' credit changes.
        If credit < parts Then Return LowCredit
        ' Tabs and line breaks in the text become spaces so each message stays one line whose
        ' second tab field is its id, which LastLoggedId reads back.
        Dim line = String.Join(vbTab, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture),
                               lastId + 1, recipient, sender, Regex.Replace(text, "[\r\n\t]", " "))
        ' The file is written before lastId and credit change, so if the write throws, neither
        ' moves, though recipients earlier in the same request stay charged.
        File.AppendAllText(logPath, line & vbLf, New UTF8Encoding(False))
        lastId += 1
        credit -= parts
        Return lastId
    End Function

    ''' <summary>
    ''' A missing log or one with no parsable id gives 0, so the first message gets id 1 and a
    ''' restart continues after the highest id logged.
    ''' </summary>
    Function LastLoggedId() As Long
        Dim id As Long
        If File.Exists(logPath) Then
            For Each l In File.ReadLines(logPath)
                Dim f = l.Split(ControlChars.Tab), n As Long
                If f.Length > 1 AndAlso Long.TryParse(f(1), n) Then id = Math.Max(id, n)
            Next
        End If
        Return id
    End Function

    Function Envelope(ByVal inner As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """ " &
               "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
               "<soap:Body>" & inner & "</soap:Body></soap:Envelope>"
    End Function
End Module
