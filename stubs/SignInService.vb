' Stand-in for the sign-in web service that SelvavioProxyForUnInstall calls; the real service
' can't be reached from here. It listens on 127.0.0.1:9213 and is reached through the proxy
' setting http_proxy=http://127.0.0.1:9213, so each request names its full target URL.
' A GET (the network check) gets 200; the SOAP operation HelloWorld a string; inbhllihf43tgfewli
' the user key of the account whose e-mail (bcd) and encrypted password (cde) match a line of the
' accounts file, or 0; any other operation a SOAP fault.
' Usage: mono SignInService.exe [accounts file]   (default: accounts.txt beside the program)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Xml

Module SignInService

    Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNamespace As String = "http://service.example/"

    Sub Main(ByVal args() As String)
        Dim accountsFile As String = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt"))
        Dim listener As New TcpListener(IPAddress.Loopback, 9213)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), accountsFile)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream, ByVal accountsFile As String)
        Dim head As New StringBuilder()
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Return
            head.Append(ChrW(b))
        Loop
        Dim lines() As String = head.ToString().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        If lines(0).StartsWith("GET ") Then
            Reply(stream, "200 OK", "OK")
            Return
        End If

        Dim length As Integer = 0
        For Each line As String In lines
            Dim header() As String = line.Split({":"c}, 2)
            If header(0).Equals("Content-Length", StringComparison.OrdinalIgnoreCase) Then length = CInt(header(1).Trim())
            If line.Equals("Expect: 100-continue", StringComparison.OrdinalIgnoreCase) Then Send(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
        Next
        Dim body(length - 1) As Byte
        Dim read As Integer = 0
        Do While read < length
            Dim n As Integer = stream.Read(body, read, length - read)
            If n = 0 Then Return
            read += n
        Loop

        Dim envelope As New XmlDocument()
        envelope.LoadXml(Encoding.UTF8.GetString(body))
        Dim operation As XmlElement = CType(envelope.GetElementsByTagName("Body", SoapNamespace)(0).SelectSingleNode("*"), XmlElement)
        Select Case operation.LocalName
            Case "HelloWorld"
                Reply(stream, "200 OK", Soap(Result("HelloWorld", "Hello World")))
            Case "inbhllihf43tgfewli"
                Dim userKey As String = FindUserKey(accountsFile, operation("bcd", ServiceNamespace)?.InnerText, operation("cde", ServiceNamespace)?.InnerText)
                Reply(stream, "200 OK", Soap(Result("inbhllihf43tgfewli", userKey)))
            Case Else
                Reply(stream, "500 Internal Server Error", Soap("<s:Fault><faultcode>s:Client</faultcode><faultstring>The stand-in has no operation " & operation.LocalName & "</faultstring></s:Fault>"))
        End Select
    End Sub

    ' One account a line: e-mail, password as the program encrypts it, user key.
    Private Function FindUserKey(ByVal accountsFile As String, ByVal email As String, ByVal password As String) As String
        For Each line As String In File.ReadAllLines(accountsFile)
            Dim account() As String = line.Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries)
            If account.Length = 3 AndAlso account(0) = email AndAlso account(1) = password Then Return account(2)
        Next
        Return "0"
    End Function

    Private Function Result(ByVal operation As String, ByVal value As String) As String
        Return "<" & operation & "Response xmlns=""" & ServiceNamespace & """><" & operation & "Result>" & value & "</" & operation & "Result></" & operation & "Response>"
    End Function

    Private Function Soap(ByVal body As String) As String
        Return "<s:Envelope xmlns:s=""" & SoapNamespace & """><s:Body>" & body & "</s:Body></s:Envelope>"
    End Function

    Private Sub Reply(ByVal stream As NetworkStream, ByVal status As String, ByVal content As String)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(content)
        Send(stream, "HTTP/1.1 " & status & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    Private Sub Send(ByVal stream As NetworkStream, ByVal text As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Module
