Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace kartlic

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SolmevelServicesSoap", [Namespace]:="http://www.kartris.com/")>  _
    Public Class SolmevelServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Created on first use by IssueFreeLicenseAsync and then reused for every later call, so
        ''' the completion delegate is allocated once per proxy instance.
        ''' </summary>
        Private IssueFreeLicenseOperationCompleted As System.Threading.SendOrPostCallback

        Private IssueTrialLicenseOperationCompleted As System.Threading.SendOrPostCallback

        Public Sub New()
            MyBase.New
            ' An application setting overrides the endpoint, so a deployment can repoint the proxy
            ' without a rebuild. The Url property can also be changed after construction.
            Dim urlSetting As String = System.Configuration.ConfigurationManager.AppSettings("K:kartlic.SolmevelServices")
            If (Not (urlSetting) Is Nothing) Then
                Me.Url = urlSetting
            Else
                ' Used only when the setting key is absent entirely.
                Me.Url = "http://www.kartris.com/code/LicenseService/LicenseService.asmx"
            End If
        End Sub

        Public Event IssueFreeLicenseCompleted As IssueFreeLicenseCompletedEventHandler

        Public Event IssueTrialLicenseCompleted As IssueTrialLicenseCompletedEventHandler

        ''' <summary>
        ''' With a wrapped, literal binding, the three parameters become child elements of a request
        ''' element named after the operation. The licence bytes travel as base64 text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kartris.com/IssueFreeLicense", RequestNamespace:="http://www.kartris.com/", ResponseNamespace:="http://www.kartris.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IssueFreeLicense(ByVal strDomain As String, ByVal numUserID As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef License() As Byte) As LicenseService
            ' Invoke returns the response parts in order: index 0 is the return value and index 1
            ' is the out value of License.
            Dim results() As Object = Me.Invoke("IssueFreeLicense", New Object() {strDomain, numUserID, License})
            License = CType(results(1),Byte())
            Return CType(results(0),LicenseService)
        End Function

        ''' <summary>
        ''' License is passed by value here because the call has not finished yet. The response
        ''' array is only delivered by EndIssueFreeLicense.
        ''' </summary>
        Public Function BeginIssueFreeLicense(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IssueFreeLicense", New Object() {strDomain, numUserID, License}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from the matching BeginIssueFreeLicense, because that
        ''' object carries the pending call. This method blocks if the response has not arrived yet.
        ''' </summary>
        Public Function EndIssueFreeLicense(ByVal asyncResult As System.IAsyncResult, ByRef License() As Byte) As LicenseService
            Dim results() As Object = Me.EndInvoke(asyncResult)
            License = CType(results(1),Byte())
            Return CType(results(0),LicenseService)
        End Function

        Public Overloads Sub IssueFreeLicenseAsync(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte)
            ' Passes Nothing as the user state, so a call started this way cannot be told apart
            ' from others in the completed event or in CancelAsync.
            Me.IssueFreeLicenseAsync(strDomain, numUserID, License, Nothing)
        End Sub

        Public Overloads Sub IssueFreeLicenseAsync(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte, ByVal userState As Object)
            If (Me.IssueFreeLicenseOperationCompleted Is Nothing) Then
                Me.IssueFreeLicenseOperationCompleted = AddressOf Me.OnIssueFreeLicenseOperationCompleted
            End If
            ' userState identifies this call. The same value comes back in the completed event
            ' args and can be passed to CancelAsync.
            Me.InvokeAsync("IssueFreeLicense", New Object() {strDomain, numUserID, License}, Me.IssueFreeLicenseOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The base class calls this back when an InvokeAsync call ends, passing
        ''' InvokeCompletedEventArgs with the results, the error and the cancelled flag.
        ''' </summary>
        Private Sub OnIssueFreeLicenseOperationCompleted(ByVal arg As Object)
            ' IssueFreeLicenseCompletedEvent is the hidden backing field of the event. If nothing
            ' has subscribed, the outcome, including any error, is discarded silently.
            If (Not (Me.IssueFreeLicenseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IssueFreeLicenseCompleted(Me, New IssueFreeLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Mirrors IssueFreeLicense exactly except for the SOAP action and operation name, so
        ''' changes to one usually belong in the other as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kartris.com/IssueTrialLicense", RequestNamespace:="http://www.kartris.com/", ResponseNamespace:="http://www.kartris.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IssueTrialLicense(ByVal strDomain As String, ByVal numUserID As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef License() As Byte) As LicenseService
            Dim results() As Object = Me.Invoke("IssueTrialLicense", New Object() {strDomain, numUserID, License})
            License = CType(results(1),Byte())
            Return CType(results(0),LicenseService)
        End Function

        Public Function BeginIssueTrialLicense(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IssueTrialLicense", New Object() {strDomain, numUserID, License}, callback, asyncState)
        End Function

        Public Function EndIssueTrialLicense(ByVal asyncResult As System.IAsyncResult, ByRef License() As Byte) As LicenseService
            Dim results() As Object = Me.EndInvoke(asyncResult)
            License = CType(results(1),Byte())
            Return CType(results(0),LicenseService)
        End Function

        Public Overloads Sub IssueTrialLicenseAsync(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte)
            Me.IssueTrialLicenseAsync(strDomain, numUserID, License, Nothing)
        End Sub

        ''' <summary>
        ''' Uses its own lazily created delegate and event, so free and trial completions never
        ''' reach each other's handlers.
        ''' </summary>
        Public Overloads Sub IssueTrialLicenseAsync(ByVal strDomain As String, ByVal numUserID As Integer, ByVal License() As Byte, ByVal userState As Object)
            If (Me.IssueTrialLicenseOperationCompleted Is Nothing) Then
                Me.IssueTrialLicenseOperationCompleted = AddressOf Me.OnIssueTrialLicenseOperationCompleted
            End If
            Me.InvokeAsync("IssueTrialLicense", New Object() {strDomain, numUserID, License}, Me.IssueTrialLicenseOperationCompleted, userState)
        End Sub

        Private Sub OnIssueTrialLicenseOperationCompleted(ByVal arg As Object)
            ' As with the free licence path, the result is dropped when no handler is attached.
            If (Not (Me.IssueTrialLicenseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IssueTrialLicenseCompleted(Me, New IssueTrialLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels only the pending Async call that was started with this same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
    End Class

    ''' <summary>
    ''' Carries the outcome of IssueFreeLicenseAsync to IssueFreeLicenseCompleted handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IssueFreeLicenseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the same ordered response parts as Invoke returns: the LicenseService value at 0
        ''' and the licence bytes at 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend access means only this assembly, in practice the proxy's completion callback, can
        ''' create these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As LicenseService
            Get
                ' Throws if the call failed or was cancelled, before the results array is read.
                ' Handlers should check Error or Cancelled before reading this property.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LicenseService)
            End Get
        End Property

        Public ReadOnly Property License() As Byte()
            Get
                ' The same check guards the licence bytes, so neither property returns a partial
                ' result from a failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the free licence args, filled by the trial completion callback.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IssueTrialLicenseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As LicenseService
            Get
                ' Throws for a failed or cancelled trial call before any result is indexed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LicenseService)
            End Get
        End Property

        Public ReadOnly Property License() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

End Namespace
