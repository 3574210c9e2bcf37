' Stand-in for the licence service that kartlic.SolmevelServices calls: SOAP 1.1,
' document/literal wrapped, IssueFreeLicense and IssueTrialLicense, on http://127.0.0.1:8082/
' (any path). It always refuses: the result is "Refused" and no License element comes back.
' It answers in the namespace of the request's operation element, whose SOAPAction must be
' that namespace followed by the operation's name, as the client declares them.
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Sub Main()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:8082/")
        listener.Start()
        Console.WriteLine("Licence service stand-in on http://127.0.0.1:8082/ (refuses every request)")
        Do
            Dim ctx = listener.GetContext()
            Dim status = 200, reply As XElement
            Try
                Dim op = XDocument.Load(ctx.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                Dim name = op.Name.LocalName, ns = op.Name.Namespace
                Dim action = If(ctx.Request.Headers("SOAPAction"), "").Trim(""""c)
                If (name <> "IssueFreeLicense" AndAlso name <> "IssueTrialLicense") OrElse action <> ns.NamespaceName & name Then
                    Throw New InvalidOperationException("Unknown operation " & op.Name.ToString() & " (SOAPAction " & action & ")")
                End If
                Console.WriteLine(name & " refused for domain " & op.Element(ns + "strDomain")?.Value & ", user " & op.Element(ns + "numUserID")?.Value)
                reply = New XElement(ns + (name & "Response"), New XElement(ns + (name & "Result"), "Refused"))
            Catch ex As Exception
                status = 500
                reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
            End Try
            Dim body = Encoding.UTF8.GetBytes(New XDocument(New XElement(Soap + "Envelope",
                New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", reply))).ToString())
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Module
