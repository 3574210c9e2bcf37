' Part of the SOAP stand-ins (stubs/Vies, stubs/LicenseServer), compiled into both: serves
' SOAP 1.1 under one listener prefix. Each request's operation element (the Body's first child)
' and its SOAPAction header, without quotes, go to the stand-in's handler, whose answer goes back
' in a SOAP envelope; an exception goes back as a soap:Client fault with status 500.
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module SoapListener
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Sub Serve(prefix As String, handler As Func(Of XElement, String, XElement))
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Do
            Dim ctx = listener.GetContext()
            Dim status = 200, reply As XElement
            Try
                Dim op = XDocument.Load(ctx.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                reply = handler(op, If(ctx.Request.Headers("SOAPAction"), "").Trim(""""c))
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
