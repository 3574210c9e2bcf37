' A SOAP client for the checkVat operation, with the result types it hands back. A call can go
' three ways: synchronous checkVat, the BegincheckVat/EndcheckVat pair, or checkVatAsync, which
' raises checkVatCompleted carrying a checkVatCompletedEventArgs. Every path gets the response as
' an object array with a fixed layout: index 0 is the request date and indexes 1 to 5 are the
' returned countryCode, vatNumber, valid, name and address. checkVatApproxCompletedEventArgs reads
' a longer 21-slot array in the same index-by-position way.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eu.europa.ec
    
    ''' <summary>
    ''' The binding name and namespace on this class, together with the per-method SOAP attributes,
    ''' decide the XML envelope; they must match the service contract, or requests will not be
    ''' recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="checkVatPortSoapBinding", [Namespace]:="urn:ec.europa.eu:taxud:vies:services:checkVat")>  _
    Public Class checkVatService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first checkVatAsync call and reused afterwards, so every asynchronous
        ''' call completes through the same delegate.
        ''' </summary>
        Private checkVatOperationCompleted As System.Threading.SendOrPostCallback
        
        Public Sub New()
            MyBase.New
            ' AppSettings gives Nothing only when the "checkVatService.checkVatService" key is absent. Any value
            ' that is present, including an empty one, becomes the service address as is.
            Dim urlSetting As String = System.Configuration.ConfigurationManager.AppSettings("checkVatService.checkVatService")
            ' Not binds more loosely than Is, so this reads as "the setting is present".
            If (Not (urlSetting) Is Nothing) Then
                Me.Url = urlSetting
            Else
                ' Fallback address, used only when the app setting key is missing.
                Me.Url = "http://ec.europa.eu/taxation_customs/vies/services/checkVatService"
            End If
        End Sub
        
        ''' <summary>
        ''' Raised from OncheckVatOperationCompleted, only for calls started with checkVatAsync; the
        ''' Begin/End pair reports through its AsyncCallback instead.
        ''' </summary>
        Public Event checkVatCompleted As checkVatCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style with an empty SOAP action; the wrapper elements use the
        ''' types namespace, while the parameters themselves are unqualified. Only countryCode and
        ''' vatNumber are sent, and all five ByRef arguments are overwritten from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", ResponseNamespace:="urn:ec.europa.eu:taxud:vies:services:checkVat:types", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkVat(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef countryCode As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef vatNumber As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef valid As Boolean, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef name As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef address As String) As <System.Xml.Serialization.XmlElementAttribute("requestDate", [Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")> System.DateTime
            ' Invoke serialises only the two input values; the returned array puts the return
            ' value first, then the out values in declared order, so results(3) is valid.
            Dim results() As Object = Me.Invoke("checkVat", New Object() {countryCode, vatNumber})
            ' The caller's countryCode and vatNumber are replaced with the values echoed in the
            ' response, which need not equal what was sent.
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            valid = CType(results(3),Boolean)
            name = CType(results(4),String)
            address = CType(results(5),String)
            ' The return value is the response's requestDate element, read as an xs:date, so only
            ' the date part carries meaning.
            Return CType(results(0),System.DateTime)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking; the returned IAsyncResult must later go to
        ''' EndcheckVat to get the response or any fault.
        ''' </summary>
        Public Function BegincheckVat(ByVal countryCode As String, ByVal vatNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("checkVat", New Object() {countryCode, vatNumber}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the request if it has not finished and rethrows any failure; the
        ''' index mapping below must stay the same as in checkVat.
        ''' </summary>
        Public Function EndcheckVat(ByVal asyncResult As System.IAsyncResult, ByRef countryCode As String, ByRef vatNumber As String, ByRef valid As Boolean, ByRef name As String, ByRef address As String) As System.DateTime
            Dim results() As Object = Me.EndInvoke(asyncResult)
            countryCode = CType(results(1),String)
            vatNumber = CType(results(2),String)
            valid = CType(results(3),Boolean)
            name = CType(results(4),String)
            address = CType(results(5),String)
            Return CType(results(0),System.DateTime)
        End Function
        
        ''' <summary>
        ''' Same as the three-argument overload with Nothing as userState, so such a call cannot be
        ''' singled out later by CancelAsync.
        ''' </summary>
        Public Overloads Sub checkVatAsync(ByVal countryCode As String, ByVal vatNumber As String)
            Me.checkVatAsync(countryCode, vatNumber, Nothing)
        End Sub
        
        Public Overloads Sub checkVatAsync(ByVal countryCode As String, ByVal vatNumber As String, ByVal userState As Object)
            ' Lazily binds the completion delegate once instead of allocating one per call.
            If (Me.checkVatOperationCompleted Is Nothing) Then
                Me.checkVatOperationCompleted = AddressOf Me.OncheckVatOperationCompleted
            End If
            ' InvokeAsync later passes an InvokeCompletedEventArgs to the cached delegate, which
            ' turns it into the public event.
            Me.InvokeAsync("checkVat", New Object() {countryCode, vatNumber}, Me.checkVatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the raw results, error, cancel flag and user state into the typed event args;
        ''' nothing is read from the results here, so a failed call does not throw at this point.
        ''' </summary>
        Private Sub OncheckVatOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent checkVatCompleted(Me, New checkVatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class; userState must be the same object given to checkVatAsync,
        ''' and a cancelled call still raises checkVatCompleted with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkVatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Every getter calls RaiseExceptionIfNecessary before indexing this array, so on error or
        ''' cancellation reading a property throws instead of touching the results.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Index 0, the request date that checkVat returns.
        ''' </summary>
        Public ReadOnly Property Result() As System.DateTime
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.DateTime)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 1 to 5 mirror the ByRef values of checkVat in declared order.
        ''' </summary>
        Public ReadOnly Property countryCode() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property vatNumber() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 3; the CType unboxes a Boolean, so a wrong slot here would throw instead of
        ''' converting.
        ''' </summary>
        Public ReadOnly Property valid() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property name() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),String)
            End Get
        End Property
        
        Public ReadOnly Property address() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed view over a 21-slot results array: 0 the date, 1 and 2 the echoed codes, 3 to 7 trader
    ''' strings, 8 valid, 9 traderAddress, 10 to 19 match/Specified pairs, and 20 requestIdentifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkVatApproxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.DateTime
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.DateTime)
            End Get
        End Property
        
        Public ReadOnly Property countryCode() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property vatNumber() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 3 to 7 are trader detail strings; valid comes after them at index 8, unlike the
        ''' checkVat layout.
        ''' </summary>
        Public ReadOnly Property traderName() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        Public ReadOnly Property traderCompanyType() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),String)
            End Get
        End Property
        
        Public ReadOnly Property traderStreet() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(5),String)
            End Get
        End Property
        
        Public ReadOnly Property traderPostcode() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(6),String)
            End Get
        End Property
        
        Public ReadOnly Property traderCity() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(7),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 8 here, not 3 as in checkVatCompletedEventArgs, so the two classes cannot share
        ''' index constants.
        ''' </summary>
        Public ReadOnly Property valid() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(8),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 9; this trader address sits apart from the street, postcode and city values at 5
        ''' to 7.
        ''' </summary>
        Public ReadOnly Property traderAddress() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(9),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Each matchCode at an even index from 10 to 18 is followed by its Specified flag; under
        ''' the XmlSerializer convention a False flag means the element was absent and the enum
        ''' holds only its default value.
        ''' </summary>
        Public ReadOnly Property traderNameMatch() As matchCode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(10),matchCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Check this flag before trusting traderNameMatch.
        ''' </summary>
        Public ReadOnly Property traderNameMatchSpecified() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(11),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 12 and 13 form the company-type pair, with the same Specified rule.
        ''' </summary>
        Public ReadOnly Property traderCompanyTypeMatch() As matchCode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(12),matchCode)
            End Get
        End Property
        
        Public ReadOnly Property traderCompanyTypeMatchSpecified() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(13),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 14 and 15 form the street pair.
        ''' </summary>
        Public ReadOnly Property traderStreetMatch() As matchCode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(14),matchCode)
            End Get
        End Property
        
        Public ReadOnly Property traderStreetMatchSpecified() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(15),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 16 and 17 form the postcode pair.
        ''' </summary>
        Public ReadOnly Property traderPostcodeMatch() As matchCode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(16),matchCode)
            End Get
        End Property
        
        Public ReadOnly Property traderPostcodeMatchSpecified() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(17),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes 18 and 19 form the city pair, the last of the match pairs.
        ''' </summary>
        Public ReadOnly Property traderCityMatch() As matchCode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(18),matchCode)
            End Get
        End Property
        
        Public ReadOnly Property traderCityMatchSpecified() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(19),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 20, the final slot; the array must hold 21 items or this getter throws an index
        ''' error.
        ''' </summary>
        Public ReadOnly Property requestIdentifier() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(20),String)
            End Get
        End Property
    End Class
    
End Namespace
