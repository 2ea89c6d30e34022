' Stand-in for the WeatherDress.me web service and its image host, which can't be had here.
' It answers, over HTTP on the port given on its command line, the SOAP 1.1 operations that Form1
' calls and the picture requests it makes; the program reaches it through http_proxy.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

''' <summary>
''' Handles one request at a time: a SOAP POST to /wdr/ws.asmx is passed to
''' WeatherDressService.Invoke by operation name and child-element arguments, and an
''' ArgumentException becomes a 500 soap:Client fault. Every picture path the service accepts gets
''' the same blank.png, unlike a real image host, and anything else gets 404.
''' </summary>
Module Program

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly BlankPng As Byte() = File.ReadAllBytes(Path.Combine(Folder, "blank.png"))
    Private ReadOnly Service As New WeatherDressService(File.ReadAllLines(Path.Combine(Folder, "places.txt")),
                                                        File.ReadAllLines(Path.Combine(Folder, "clothes.txt")))

    Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("WeatherDress.me stand-in listening on port " & args(0))
        Do
            Dim context = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim request = context.Request
        Dim response = context.Response
        Dim urlPath = request.Url.AbsolutePath
        If request.HttpMethod = "POST" AndAlso urlPath = "/wdr/ws.asmx" Then
            Dim body As New XmlDocument()
            body.Load(request.InputStream)
            Dim operation = CType(body.GetElementsByTagName("Body", SoapNs)(0).FirstChild, XmlElement)
            Dim args As New Dictionary(Of String, String)
            For Each child As XmlElement In operation.ChildNodes
                args(child.LocalName) = child.InnerText
            Next
            Dim xml As String
            Try
                Dim result = Service.Invoke(operation.LocalName, args)
                Dim type = If(TypeOf result Is Integer, "", " xsi:type=""xsd:string""")
                xml = "<" & operation.LocalName & "Response xmlns=""http://weatherdress.me/""><" & operation.LocalName & "Result" & type & ">" &
                      System.Security.SecurityElement.Escape(result.ToString()) & "</" & operation.LocalName & "Result></" & operation.LocalName & "Response>"
            Catch ex As ArgumentException
                response.StatusCode = 500
                xml = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
            End Try
            Send(response, "text/xml; charset=utf-8", Encoding.UTF8.GetBytes(
                 "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" &
                 xml & "</soap:Body></soap:Envelope>"))
        ElseIf request.HttpMethod = "GET" AndAlso Service.IsPicture(urlPath) Then
            Send(response, "image/png", BlankPng)
        Else
            response.StatusCode = 404
        End If
    End Sub

    Private Sub Send(response As HttpListenerResponse, contentType As String, data As Byte())
        response.ContentType = contentType
        response.ContentLength64 = data.Length
        response.OutputStream.Write(data, 0, data.Length)
    End Sub

End Module
