' Stand-in for the licence service that kartlic.SolmevelServices calls: SOAP 1.1,
' document/literal wrapped, IssueFreeLicense and IssueTrialLicense, on http://127.0.0.1:8082/
' (any path). It always refuses: the result is "Refused" and no License element comes back.
' It answers in the namespace of the request's operation element, whose SOAPAction must be
' that namespace followed by the operation's name, as the client declares them.
Imports System.Xml.Linq

Module Program
    Sub Main()
        Console.WriteLine("Licence service stand-in on http://127.0.0.1:8082/ (refuses every request)")
        SoapListener.Serve("http://127.0.0.1:8082/",
            Function(op, action)
                Dim name = op.Name.LocalName, ns = op.Name.Namespace
                If (name <> "IssueFreeLicense" AndAlso name <> "IssueTrialLicense") OrElse action <> ns.NamespaceName & name Then
                    Throw New InvalidOperationException("Unknown operation " & op.Name.ToString() & " (SOAPAction " & action & ")")
                End If
                Console.WriteLine(name & " refused for domain " & op.Element(ns + "strDomain")?.Value & ", user " & op.Element(ns + "numUserID")?.Value)
                Return New XElement(ns + (name & "Response"), New XElement(ns + (name & "Result"), "Refused"))
            End Function)
    End Sub
End Module
