' Acts as a SOAP client for a remote VAT-number checking service with two operations: a plain
' check, and an approximate check that also compares trader details. Each operation can be called
' three ways: as a blocking call, as a Begin/End pair, or as an event-based Async method. The
' blocking and End methods unpack the object array from the base protocol by fixed position.
' Element 0 is the request date, and the rest fill the ByRef arguments. The Async methods route
' completion through one cached callback per operation, which raises the matching Completed event.
' The constructor picks the endpoint URL before any call is made.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eu.europa.ec
    
    ''' <summary>
    ''' The binding name and namespace here, together with the SoapDocumentMethod attributes below,
    ''' decide how requests are wrapped and what XML namespaces they carry. Editing them changes the
    ''' messages sent to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="checkVatBinding", [Namespace]:="urn:ec.europa.eu:taxud:vies:services:checkVat")>  _
    Public Class checkVatService1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Stays Nothing until the first checkVatAsync call creates it. Later calls reuse the same
        ''' delegate, so every completion of this operation goes through
        ''' OncheckVatOperationCompleted.
        ''' </summary>
        Private checkVatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy, reused callback as above, but for checkVatApprox completions.
        ''' </summary>
        Private checkVatApproxOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' AppSettings returns Nothing when the key is absent, which leads to the built-in
            ' address below.
            Dim urlSetting As String = System.Configuration.ConfigurationManager.AppSettings("checkVatService.checkVatService")
            ' Not binds looser than Is, so this reads as "setting is present".
            If (Not (urlSetting) Is Nothing) Then
                Me.Url = urlSetting
            Else
                Me.Url = "http://ec.europa.eu/taxation_customs/vies/services/checkVatService"
            End If
        End Sub
        
        '''<remarks/>
        Public Event checkVatCompleted As checkVatCompletedEventHandler
        
        '''<remarks/>
        Public Event checkVatApproxCompleted As checkVatApproxCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", ResponseNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkVat(ByRef countryCode As String, ByRef vatNumber As String, ByRef valid As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef name As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef address As String) As <System.Xml.Serialization.XmlElementAttribute("requestDate", DataType:="date")> Date
            ' Invoke sends the two inputs as a wrapped literal request and blocks until the reply
            ' arrives. Element 0 of the result is the return value, and elements 1 to 5 follow the
            ' ByRef parameters in order. For example, results(3) becomes valid. A SOAP fault or
            ' transport error is thrown from here before any ByRef argument changes.
            Dim results() As Object = Me.Invoke("checkVat", New Object() {countryCode, vatNumber})
            ' countryCode and vatNumber are overwritten with the values the service echoes back,
            ' not kept as the caller sent them.
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            valid = CType(results(3),Boolean)
            ' name and address are nullable elements, so either may come back as Nothing.
            name = CType(results(4),String)
            address = CType(results(5),String)
            ' DataType "date" carries only a calendar day, so the time part of the returned Date
            ' is midnight.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function BegincheckVat(ByVal countryCode As String, ByVal vatNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the two inputs are sent. The caller must keep the returned IAsyncResult and
            ' pass it to EndcheckVat to get the outputs.
            Return Me.BeginInvoke("checkVat", New Object() {countryCode, vatNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndcheckVat(ByVal asyncResult As System.IAsyncResult, ByRef countryCode As String, ByRef vatNumber As String, ByRef valid As Boolean, ByRef name As String, ByRef address As String) As Date
            ' EndInvoke waits for completion if needed and rethrows any failure. The array has the
            ' same positions as in checkVat, so a layout change must be made in both methods.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            valid = CType(results(3),Boolean)
            name = CType(results(4),String)
            address = CType(results(5),String)
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub checkVatAsync(ByVal countryCode As String, ByVal vatNumber As String)
            ' Passes Nothing as userState, so callers of this overload cannot tell overlapping
            ' requests apart or cancel one of them.
            Me.checkVatAsync(countryCode, vatNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub checkVatAsync(ByVal countryCode As String, ByVal vatNumber As String, ByVal userState As Object)
            If (Me.checkVatOperationCompleted Is Nothing) Then
                Me.checkVatOperationCompleted = AddressOf Me.OncheckVatOperationCompleted
            End If
            ' userState comes back in the completed event and is also the key CancelAsync uses to
            ' find this request.
            Me.InvokeAsync("checkVat", New Object() {countryCode, vatNumber}, Me.checkVatOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckVatOperationCompleted(ByVal arg As Object)
            ' checkVatCompletedEvent is the backing field VB creates for the event. It is Nothing
            ' when no handler is attached, and then the results are dropped.
            If (Not (Me.checkVatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results array, the error, the cancelled flag and the caller's
                ' userState on, so the handler sees a failure instead of an exception.
                RaiseEvent checkVatCompleted(Me, New checkVatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", ResponseNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkVatApprox(ByRef countryCode As String, ByRef vatNumber As String, ByRef traderName As String, ByRef traderCompanyType As String, ByRef traderStreet As String, ByRef traderPostcode As String, ByRef traderCity As String, ByVal requesterCountryCode As String, ByVal requesterVatNumber As String, ByRef valid As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef traderAddress As String, ByRef traderNameMatch As matchCode, <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef traderNameMatchSpecified As Boolean, ByRef traderCompanyTypeMatch As matchCode, <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef traderCompanyTypeMatchSpecified As Boolean, ByRef traderStreetMatch As matchCode, <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef traderStreetMatchSpecified As Boolean, ByRef traderPostcodeMatch As matchCode, <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef traderPostcodeMatchSpecified As Boolean, ByRef traderCityMatch As matchCode, <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef traderCityMatchSpecified As Boolean, ByRef requestIdentifier As String) As <System.Xml.Serialization.XmlElementAttribute("requestDate", DataType:="date")> Date
            ' Nine inputs are sent. The two requester values are ByVal and are not echoed back,
            ' which is why the reply has 21 elements (0 to 20) rather than 23.
            Dim results() As Object = Me.Invoke("checkVatApprox", New Object() {countryCode, vatNumber, traderName, traderCompanyType, traderStreet, traderPostcode, traderCity, requesterCountryCode, requesterVatNumber})
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            traderName = CType(results(3),String)
            traderCompanyType = CType(results(4),String)
            traderStreet = CType(results(5),String)
            traderPostcode = CType(results(6),String)
            traderCity = CType(results(7),String)
            valid = CType(results(8),Boolean)
            traderAddress = CType(results(9),String)
            ' Each match code comes with a Specified flag. When the flag is False the service sent
            ' no element for that field, and the matchCode variable holds only its default.
            traderNameMatch = CType(results(10),matchCode)
            traderNameMatchSpecified = CType(results(11),Boolean)
            traderCompanyTypeMatch = CType(results(12),matchCode)
            traderCompanyTypeMatchSpecified = CType(results(13),Boolean)
            traderStreetMatch = CType(results(14),matchCode)
            traderStreetMatchSpecified = CType(results(15),Boolean)
            traderPostcodeMatch = CType(results(16),matchCode)
            traderPostcodeMatchSpecified = CType(results(17),Boolean)
            traderCityMatch = CType(results(18),matchCode)
            traderCityMatchSpecified = CType(results(19),Boolean)
            ' The last position, 20, carries the request identifier the service returns for this
            ' check.
            requestIdentifier = CType(results(20),String)
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function BegincheckVatApprox(ByVal countryCode As String, ByVal vatNumber As String, ByVal traderName As String, ByVal traderCompanyType As String, ByVal traderStreet As String, ByVal traderPostcode As String, ByVal traderCity As String, ByVal requesterCountryCode As String, ByVal requesterVatNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The nine inputs must stay in the same order as in checkVatApprox, because the array
            ' is serialized by position.
            Return Me.BeginInvoke("checkVatApprox", New Object() {countryCode, vatNumber, traderName, traderCompanyType, traderStreet, traderPostcode, traderCity, requesterCountryCode, requesterVatNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndcheckVatApprox(ByVal asyncResult As System.IAsyncResult, ByRef countryCode As String, ByRef vatNumber As String, ByRef traderName As String, ByRef traderCompanyType As String, ByRef traderStreet As String, ByRef traderPostcode As String, ByRef traderCity As String, ByRef valid As Boolean, ByRef traderAddress As String, ByRef traderNameMatch As matchCode, ByRef traderNameMatchSpecified As Boolean, ByRef traderCompanyTypeMatch As matchCode, ByRef traderCompanyTypeMatchSpecified As Boolean, ByRef traderStreetMatch As matchCode, ByRef traderStreetMatchSpecified As Boolean, ByRef traderPostcodeMatch As matchCode, ByRef traderPostcodeMatchSpecified As Boolean, ByRef traderCityMatch As matchCode, ByRef traderCityMatchSpecified As Boolean, ByRef requestIdentifier As String) As Date
            ' The positions must match checkVatApprox exactly. For example, index 8 is valid and
            ' index 20 is requestIdentifier.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            traderName = CType(results(3),String)
            traderCompanyType = CType(results(4),String)
            traderStreet = CType(results(5),String)
            traderPostcode = CType(results(6),String)
            traderCity = CType(results(7),String)
            valid = CType(results(8),Boolean)
            traderAddress = CType(results(9),String)
            traderNameMatch = CType(results(10),matchCode)
            traderNameMatchSpecified = CType(results(11),Boolean)
            traderCompanyTypeMatch = CType(results(12),matchCode)
            traderCompanyTypeMatchSpecified = CType(results(13),Boolean)
            traderStreetMatch = CType(results(14),matchCode)
            traderStreetMatchSpecified = CType(results(15),Boolean)
            traderPostcodeMatch = CType(results(16),matchCode)
            traderPostcodeMatchSpecified = CType(results(17),Boolean)
            traderCityMatch = CType(results(18),matchCode)
            traderCityMatchSpecified = CType(results(19),Boolean)
            requestIdentifier = CType(results(20),String)
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub checkVatApproxAsync(ByVal countryCode As String, ByVal vatNumber As String, ByVal traderName As String, ByVal traderCompanyType As String, ByVal traderStreet As String, ByVal traderPostcode As String, ByVal traderCity As String, ByVal requesterCountryCode As String, ByVal requesterVatNumber As String)
            ' Same as the other overload, but with Nothing as userState.
            Me.checkVatApproxAsync(countryCode, vatNumber, traderName, traderCompanyType, traderStreet, traderPostcode, traderCity, requesterCountryCode, requesterVatNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub checkVatApproxAsync(ByVal countryCode As String, ByVal vatNumber As String, ByVal traderName As String, ByVal traderCompanyType As String, ByVal traderStreet As String, ByVal traderPostcode As String, ByVal traderCity As String, ByVal requesterCountryCode As String, ByVal requesterVatNumber As String, ByVal userState As Object)
            ' The delegate is created lazily once and reused by later calls.
            If (Me.checkVatApproxOperationCompleted Is Nothing) Then
                Me.checkVatApproxOperationCompleted = AddressOf Me.OncheckVatApproxOperationCompleted
            End If
            ' The completion runs OncheckVatApproxOperationCompleted with the caller's userState
            ' attached.
            Me.InvokeAsync("checkVatApprox", New Object() {countryCode, vatNumber, traderName, traderCompanyType, traderStreet, traderPostcode, traderCity, requesterCountryCode, requesterVatNumber}, Me.checkVatApproxOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckVatApproxOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached to checkVatApproxCompleted.
            If (Not (Me.checkVatApproxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and userState unchanged to the event's
                ' handlers.
                RaiseEvent checkVatApproxCompleted(Me, New checkVatApproxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes straight to the base class, which cancels the pending InvokeAsync call
            ' started with this userState. The Completed event then reports it as cancelled.
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
End Namespace
