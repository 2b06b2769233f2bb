' Stands in for the text-message web service that Webreference.Send (src/Webreference/Reference.vb) calls:
' an HTTP server on 127.0.0.1 that answers the SOAP 1.1 RPC/encoded calls SendSMS and GetCredit (namespace
' Send_API) as the client sends them. The valid panel user and password are given on the command line:
'     mono SmsService.exe <port> <user> <password> <outbox file> [<program's .exe.config>]
' Given the program's config file, it writes its own address there as the application setting
' gharzolhasane_Webreference_smsserver (replacing any such entry), so the program, started after it, calls it.
' A wrong user or password, a call with no recipient, or more recipients than the credit left (1000
' messages at start) gets a SOAP fault whose text the client shows.
' Each message to a well-formed number (09 and nine digits) is appended to the outbox as one line,
' id TAB sender TAB recipient TAB type TAB text (line breaks written as \n), and its id is returned; ids
' go on from the lines the outbox already has.
Module SmsService
    Dim user, pass, outbox As String
    Dim credit As Integer = 1000

    Sub Main(args() As String)
        user = args(1) : pass = args(2) : outbox = IO.Path.GetFullPath(args(3))
        Dim address = "http://127.0.0.1:" & args(0) & "/"
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add(address)
        listener.Start()
        If args.Length > 4 Then
            Dim config As New XmlDocument
            config.Load(args(4))
            For Each old In config.DocumentElement.SelectNodes("configSections|applicationSettings").Cast(Of XmlNode).ToArray()
                config.DocumentElement.RemoveChild(old)
            Next
            Dim entry = config.CreateDocumentFragment()
            entry.InnerXml = "<configSections><sectionGroup name=""applicationSettings"" type=""System.Configuration.ApplicationSettingsGroup, System""><section name=""gharzolhasane.My.MySettings"" type=""System.Configuration.ClientSettingsSection, System"" /></sectionGroup></configSections><applicationSettings><gharzolhasane.My.MySettings><setting name=""gharzolhasane_Webreference_smsserver"" serializeAs=""String""><value>" & address & "</value></setting></gharzolhasane.My.MySettings></applicationSettings>"
            config.DocumentElement.PrependChild(entry)
            config.Save(args(4))
        End If
        Console.WriteLine("listening on " & address)
        Do
            Dim context = listener.GetContext()
            Dim status = 200, reply As String
            Try
                Dim request As New XmlDocument
                request.Load(context.Request.InputStream)
                reply = Answer(request.SelectSingleNode("/*/*[local-name()='Body']"))
            Catch ex As Exception
                status = 500
                reply = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
            End Try
            Dim bytes = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body soap:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"">" & reply & "</soap:Body></soap:Envelope>")
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    ' The operation is the body's first element; an argument is its child of that name, or, for an
    ' array, the element its href points at (multi-reference encoding).
    Function Answer(body As XmlNode) As String
        Dim operation = body.SelectSingleNode("*")
        Dim arg = Function(name As String) operation.SelectSingleNode("*[local-name()='" & name & "']")
        Dim items = Function(name As String) As String()
                        Dim node As XmlNode = arg(name)
                        If node IsNot Nothing AndAlso node.Attributes("href") IsNot Nothing Then node = body.SelectSingleNode("*[@id='" & node.Attributes("href").Value.TrimStart("#"c) & "']")
                        If node Is Nothing Then Return {}
                        Return node.SelectNodes("*").Cast(Of XmlNode).Select(Function(item) item.InnerText).ToArray()
                    End Function
        If arg("Username")?.InnerText <> user OrElse arg("Password")?.InnerText <> pass Then Throw New Exception("نام کاربری یا رمز عبور پنل پیامک اشتباه است")
        Dim result As String
        Select Case operation.LocalName
            Case "GetCredit"
                result = "<return xsi:type=""xsd:string"">" & credit & "</return>"
            Case "SendSMS"
                Dim recipients = items("toNum")
                If recipients.Length = 0 Then Throw New Exception("گیرنده ای برای پیامک تعیین نشده است")
                If recipients.Length > credit Then Throw New Exception("اعتبار پنل پیامک کافی نیست")
                Dim id = If(IO.File.Exists(outbox), IO.File.ReadAllLines(outbox).Length, 0)
                Dim ids As New List(Of String)
                For Each number In recipients
                    If Not Text.RegularExpressions.Regex.IsMatch(number, "^09\d{9}$") Then
                        ids.Add("شماره نامعتبر")
                        Continue For
                    End If
                    id += 1
                    credit -= 1
                    IO.File.AppendAllText(outbox, String.Join(vbTab, id, arg("fromNum").InnerText, number, arg("Type").InnerText, arg("Content").InnerText.Replace(vbCr, "").Replace(vbLf, "\n")) & vbLf)
                    ids.Add(id.ToString())
                Next
                result = "<return xsi:type=""soapenc:Array"" soapenc:arrayType=""xsd:string[" & ids.Count & "]"">" & String.Concat(ids.Select(Function(i) "<item xsi:type=""xsd:string"">" & Security.SecurityElement.Escape(i) & "</item>")) & "</return>"
            Case Else
                Throw New Exception("operation " & operation.LocalName & " is not served here")
        End Select
        Return "<ns1:" & operation.LocalName & "Response xmlns:ns1=""Send_API"">" & result & "</ns1:" & operation.LocalName & "Response>"
    End Function
End Module
