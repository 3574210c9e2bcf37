' Stand-in for the EU VAT number check service (VIES) that eu.europa.ec.checkVatService and
' checkVatService1 call: SOAP 1.1, document/literal wrapped, checkVat and checkVatApprox, on
' http://127.0.0.1:8081/ (any path). It answers from the registry file traders.txt (beside the
' program, or the path given as the first argument). Children are answered in the namespace
' the request's children used (checkVatService sends them unqualified, checkVatService1 qualified).
Imports System.IO
Imports System.Xml.Linq

Module Program
    ReadOnly Types As XNamespace = "urn:ec.europa.eu:taxud:vies:services:checkVat:types"
    ReadOnly Traders As New Dictionary(Of String, String())

    Sub Main(args As String())
        Dim file = If(args.Length > 0, args(0), Path.Combine(AppContext.BaseDirectory, "traders.txt"))
        For Each line In System.IO.File.ReadAllLines(file)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f = line.Split("|"c).Select(Function(s) s.Trim()).ToArray()
            Traders(Key(f(0), f(1))) = f
        Next
        Console.WriteLine("VIES stand-in on http://127.0.0.1:8081/ with " & Traders.Count & " traders from " & file)
        SoapListener.Serve("http://127.0.0.1:8081/",
            Function(op, action)
                Select Case If(op.Name.Namespace = Types, op.Name.LocalName, "")
                    Case "checkVat" : Return CheckVat(op, False)
                    Case "checkVatApprox" : Return CheckVat(op, True)
                    Case Else : Throw New InvalidOperationException("Unknown operation " & op.Name.ToString())
                End Select
            End Function)
    End Sub

    Function Key(country As String, number As String) As String
        Return (country & number).Replace(" ", "").ToUpperInvariant()
    End Function

    ' The answer's children, in the order the clients declare them: requestDate (the return
    ' value) first, then the ByRef parameters.
    Function CheckVat(op As XElement, approx As Boolean) As XElement
        Dim ns = If(op.Elements().FirstOrDefault()?.Name.Namespace, Types)
        Dim arg = Function(n As String) op.Element(ns + n)?.Value
        Dim country = arg("countryCode"), number = arg("vatNumber")
        If country Is Nothing OrElse number Is Nothing Then Throw New ArgumentException("countryCode and vatNumber are required")
        Dim t As String() = Nothing
        Dim valid = Traders.TryGetValue(Key(country, number), t)
        Dim reg = Function(i As Integer) If(valid, t(i), "---")
        Dim res As New XElement(Types + If(approx, "checkVatApproxResponse", "checkVatResponse"),
            New XElement(ns + "requestDate", Date.Today.ToString("yyyy-MM-dd")),
            New XElement(ns + "countryCode", country), New XElement(ns + "vatNumber", number))
        If Not approx Then
            res.Add(New XElement(ns + "valid", If(valid, "true", "false")), New XElement(ns + "name", reg(2)), New XElement(ns + "address", reg(7)))
            Return res
        End If
        Dim fields = {"traderName", "traderCompanyType", "traderStreet", "traderPostcode", "traderCity"}
        For i = 0 To 4
            res.Add(New XElement(ns + fields(i), reg(i + 2)))
        Next
        res.Add(New XElement(ns + "valid", If(valid, "true", "false")), New XElement(ns + "traderAddress", reg(7)))
        For i = 0 To 4
            Dim given = If(arg(fields(i)), "").Trim()
            If given <> "" Then
                Dim same = valid AndAlso String.Equals(given, t(i + 2), StringComparison.OrdinalIgnoreCase)
                res.Add(New XElement(ns + (fields(i) & "Match"), If(same, "1", "2")))
            End If
        Next
        If If(arg("requesterCountryCode"), "").Trim() <> "" AndAlso If(arg("requesterVatNumber"), "").Trim() <> "" Then
            res.Add(New XElement(ns + "requestIdentifier", Guid.NewGuid().ToString("N").ToUpperInvariant()))
        End If
        Return res
    End Function
End Module
