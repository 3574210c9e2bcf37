Namespace kartlic

    ''' <summary>
    ''' The licence service's answer: a licence was issued, or the request was refused.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.kartris.com/")>
    Public Enum LicenseService
        Success
        Refused
    End Enum

    Public Delegate Sub IssueFreeLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As IssueFreeLicenseCompletedEventArgs)

    Public Delegate Sub IssueTrialLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As IssueTrialLicenseCompletedEventArgs)

End Namespace
