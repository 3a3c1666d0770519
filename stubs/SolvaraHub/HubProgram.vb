' Stand-in for the wagering hub's SOLVARA web service, which can't be had here (the real one
' also commands the tote and the terminals). It answers SOAP 1.1, document/literal, wrapped,
' in the one namespace http://gws.galvatec.com/, on a port (8080, or its first argument) for
' every host name: the program reaches it through http_proxy=http://127.0.0.1:PORT. Parameters
' and results are read and written with XmlSerializer through the program's own message
' classes. Its data starts from hub.xml beside it; changes are kept in memory while it runs.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization

Public Module HubProgram
    Public Const Ns As String = "http://gws.galvatec.com/"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer)

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Serve(port, New Hub(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hub.xml")))
    End Sub

    ''' <summary>Answers one request after another, for ever.</summary>
    Public Sub Serve(ByVal port As Integer, ByVal hub As Hub)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:" & port & "/")
        listener.Start()
        Console.WriteLine("SOLVARA hub stand-in listening on port " & port)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx, hub)
            Catch ex As Exception
                Console.WriteLine("bad request: " & ex.Message)
                Send(ctx, 400, Encoding.UTF8.GetBytes(ex.Message))
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal ctx As HttpListenerContext, ByVal hub As Hub)
        Dim doc As New XmlDocument
        doc.Load(ctx.Request.InputStream)
        Dim body As XmlNode = doc.GetElementsByTagName("Body", SoapNs)(0)
        Dim request As XmlElement = CType(body.SelectSingleNode("*"), XmlElement)
        Dim m As MethodInfo = Nothing
        If request.NamespaceURI = Ns Then
            m = GetType(Hub).GetMethod(request.LocalName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        End If
        If m Is Nothing Then
            Fault(ctx, "soap:Client", "Server did not recognize the value of HTTP Header SOAPAction: " & ctx.Request.Headers("SOAPAction") & ".")
            Return
        End If
        Dim args As New List(Of Object)
        For Each p As ParameterInfo In m.GetParameters
            Dim el As XmlElement = request.Item(p.Name, Ns)
            If el Is Nothing Then
                args.Add(If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing))
            Else
                args.Add(Serializer(p.ParameterType, p.Name).Deserialize(New XmlNodeReader(el)))
            End If
        Next
        ' The community is the one the path names: /wsSOLVARA.asmx is SOLVARA.
        hub.PathCommunity = Path.GetFileNameWithoutExtension(ctx.Request.Url.AbsolutePath).ToUpper
        If hub.PathCommunity.StartsWith("WS") Then hub.PathCommunity = hub.PathCommunity.Substring(2)
        Dim result As Object
        Try
            result = m.Invoke(hub, args.ToArray)
        Catch ex As TargetInvocationException
            Console.WriteLine(m.Name & " failed: " & ex.InnerException.Message)
            Fault(ctx, "soap:Server", ex.InnerException.Message)
            Return
        End Try
        Console.WriteLine(m.Name & "(" & String.Join(", ", args.Select(AddressOf Show)) & ") -> " & Show(result))
        Dim ms As New MemoryStream
        Using w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            w.WriteStartElement(m.Name & "Response", Ns)
            Dim names As New XmlSerializerNamespaces
            names.Add("", Ns)
            Serializer(m.ReturnType, m.Name & "Result").Serialize(w, result, names)
            w.WriteEndDocument()
        End Using
        Send(ctx, 200, ms.ToArray)
    End Sub

    Private Function Serializer(ByVal t As Type, ByVal name As String) As XmlSerializer
        Dim key As String = t.FullName & " " & name
        If Not serializers.ContainsKey(key) Then
            serializers(key) = New XmlSerializer(t, New XmlRootAttribute(name) With {.Namespace = Ns})
        End If
        Return serializers(key)
    End Function

    ''' <summary>A value for the log: text and numbers as they are, a message class by its exm, ids, counts and flags.</summary>
    Private Function Show(ByVal v As Object) As String
        If v Is Nothing Then Return "Nothing"
        If TypeOf v Is String Or v.GetType.IsPrimitive Then Return v.ToString
        Dim shown = From p In v.GetType.GetProperties
                    Where p.Name = "exm" Or p.Name = "ser" Or p.PropertyType Is GetType(Integer) Or p.PropertyType Is GetType(Long) Or p.PropertyType Is GetType(Boolean)
                    Select p.Name & "=" & CStr(p.GetValue(v))
        Return v.GetType.Name & " " & String.Join(" ", shown)
    End Function

    Private Sub Fault(ByVal ctx As HttpListenerContext, ByVal code As String, ByVal text As String)
        Dim x As String = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault>" &
            "<faultcode>" & code & "</faultcode><faultstring>" & System.Security.SecurityElement.Escape(text) & "</faultstring></soap:Fault></soap:Body></soap:Envelope>"
        Send(ctx, 500, Encoding.UTF8.GetBytes(x))
    End Sub

    Private Sub Send(ByVal ctx As HttpListenerContext, ByVal status As Integer, ByVal data() As Byte)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.Close()
    End Sub
End Module
