Namespace eu.europa.ec

    ''' <summary>
    ''' Match code that checkVatApprox answers for each trader field: "1" valid, "2" invalid.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ec.europa.eu:taxud:vies:services:checkVat:types")>
    Public Enum matchCode
        ''' <summary>
        ''' The XmlEnum texts are the values on the wire: a field answered as 1 reads back as valid,
        ''' 2 as invalid, and XmlSerializer rejects any other text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")> valid
        <System.Xml.Serialization.XmlEnumAttribute("2")> invalid
    End Enum

    Public Delegate Sub checkVatCompletedEventHandler(ByVal sender As Object, ByVal e As checkVatCompletedEventArgs)

    Public Delegate Sub checkVatApproxCompletedEventHandler(ByVal sender As Object, ByVal e As checkVatApproxCompletedEventArgs)

End Namespace
