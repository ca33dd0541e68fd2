' Stand-in for the racing hub web service (ws<CMY>.asmx on <cmy>.racinghub.example, wsPOST.asmx on
' post.racinghub.example, ws<CMY>.asmx on <cmy>.terminals.example) and the report service
' (wsBELSAVIK.asmx and the PDFs on pdf.reports.example): no real hub is reachable, so this console
' program answers their SOAP 1.1 calls from its Store. Clients reach it through http_proxy.
Option Strict Off
Option Explicit On
Option Infer On

Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports EV = DraviNia.EVVETIX

Public Class Program
    Shared ReadOnly S As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>Argument: [port], default 8091. The store is seeded from seed.xml beside the exe.</summary>
    Public Shared Sub Main(ByVal args As String())
        Dim port As String = If(args.Length > 0, args(0), "8091")
        Dim seed As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml")
        Dim st = Store.Load(seed)
        Dim hub As New Hub(st)
        Dim http As New HttpListener()
        ' Requests come through the proxy with absolute URLs for any host, so the prefix takes every host;
        ' requests from other machines are refused below.
        http.Prefixes.Add("http://+:" & port & "/")
        http.Start()
        Console.WriteLine("hub stand-in on 127.0.0.1:" & port & ", seed " & seed)
        Do
            Dim c = http.GetContext()
            Try
                Serve(c, st, hub)
            Catch ex As Exception
                Console.WriteLine("ERROR " & ex.Message)
            End Try
            Try : c.Response.Close() : Catch : End Try
        Loop
    End Sub

    Shared Sub Serve(ByVal c As HttpListenerContext, ByVal st As Store, ByVal hub As Hub)
        Dim rq = c.Request
        If Not IPAddress.IsLoopback(rq.RemoteEndPoint.Address) Then
            c.Response.StatusCode = 403 : Return
        End If
        Dim host = rq.Url.Host.ToLowerInvariant()
        Dim pth = rq.Url.AbsolutePath
        If rq.HttpMethod = "GET" Then
            Dim data As Byte() = Nothing
            st.Files.TryGetValue(pth, data)
            Console.WriteLine("GET " & host & pth & If(data Is Nothing, " 404", ""))
            If data Is Nothing Then c.Response.StatusCode = 404 : Return
            c.Response.ContentType = If(pth.EndsWith(".pdf", StringComparison.OrdinalIgnoreCase), "application/pdf", "application/octet-stream")
            c.Response.ContentLength64 = data.Length
            c.Response.OutputStream.Write(data, 0, data.Length)
            Return
        End If

        Dim call1 = XDocument.Load(rq.InputStream).Root.Element(S + "Body").Elements().First()
        Dim op = call1.Name.LocalName
        Dim ns As XNamespace = call1.Name.Namespace
        ' Arguments are lined up by the client method's parameter names: the proxy leaves out a Nothing string.
        Dim m = If(GetType(EV.Service1).GetMethod(op), GetType(DraviNia.BELSAVIK.Service1).GetMethod(op))
        Dim a = If(m Is Nothing, call1.Elements().ToArray(), m.GetParameters().Select(Function(p) If(call1.Element(ns + p.Name), New XElement(ns + p.Name))).ToArray())
        Dim result As Object = Nothing
        Dim rtype As Type = Nothing
        Try
            If host.StartsWith("pdf.reports.") Then
                result = New ReportService(st).Answer(op, a.Select(Function(x) x.Value).ToArray())
            Else
                ' ws<NAME>.asmx names the community; wsPOST.asmx is POST mode. The host must agree.
                Dim name = Path.GetFileNameWithoutExtension(pth)
                If name.StartsWith("ws", StringComparison.OrdinalIgnoreCase) Then name = name.Substring(2)
                If Not host.StartsWith(name.ToLowerInvariant() & ".") Then name = ""
                result = hub.Answer(name.ToUpperInvariant(), op, a)
                If m IsNot Nothing AndAlso m.ReturnType Is GetType(Object) Then rtype = GetType(Object)
            End If
        Catch ex As Exception
            Fault(c, "soap:Server", op & ": " & ex.Message) : Return
        End Try
        Console.WriteLine("POST " & host & pth & " " & op & "(" & String.Join(", ", a.Select(Function(x) x.Value)) & ")" & If(result Is Nothing, " UNKNOWN", ""))
        If result Is Nothing Then Fault(c, "soap:Client", "Unknown method " & op) : Return

        Dim ser = Serializer(If(rtype, result.GetType()), op & "Result", ns.NamespaceName)
        Dim inner As New XDocument()
        Using w = inner.CreateWriter() : ser.Serialize(w, result) : End Using
        Send(c, 200, New XElement(ns + (op & "Response"), inner.Root))
    End Sub

    Shared ReadOnly serializers As New Dictionary(Of String, XmlSerializer)

    ''' <summary>An XmlSerializer for type t under root element {ns}root, made once (each new one with a root builds an assembly).</summary>
    Public Shared Function Serializer(ByVal t As Type, ByVal root As String, ByVal ns As String) As XmlSerializer
        Dim key = t.FullName & "|" & root & "|" & ns
        Dim ser As XmlSerializer = Nothing
        If Not serializers.TryGetValue(key, ser) Then
            ser = New XmlSerializer(t, New XmlRootAttribute(root) With {.Namespace = ns})
            serializers(key) = ser
        End If
        Return ser
    End Function

    Shared Sub Fault(ByVal c As HttpListenerContext, ByVal code As String, ByVal text As String)
        Console.WriteLine("FAULT " & text)
        Send(c, 500, New XElement(S + "Fault", New XElement("faultcode", code), New XElement("faultstring", text)))
    End Sub

    Shared Sub Send(ByVal c As HttpListenerContext, ByVal status As Integer, ByVal body As XElement)
        Dim env As New XElement(S + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", S.NamespaceName), New XElement(S + "Body", body))
        Dim bytes = New UTF8Encoding(False).GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & env.ToString(SaveOptions.DisableFormatting))
        c.Response.StatusCode = status
        c.Response.ContentType = "text/xml; charset=utf-8"
        c.Response.ContentLength64 = bytes.Length
        c.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Class
