''' <summary>The two SOAP clients against the VAT check and licence stand-ins.
''' Under Mono, the first SOAP client of an AppDomain hands its configuration over to System.Web,
''' which outside a web host loses the application's settings (its own address included). So each
''' test runs in an AppDomain of its own and gives the client the address that the configuration
''' holds, read before the client exists.</summary>
Public Class SoapTests

    ''' <summary>
    ''' The new domain shares the base directory and configuration file of the current one. Unload
    ''' runs in Finally, so the domain is removed even when an assertion fails.
    ''' </summary>
    Private Shared Sub Isolated(body As CrossAppDomainDelegate)
        Dim own = AppDomain.CurrentDomain.SetupInformation
        Dim domain = AppDomain.CreateDomain("soap", Nothing, New AppDomainSetup With {.ApplicationBase = own.ApplicationBase, .ConfigurationFile = own.ConfigurationFile})
        Try
            ' DoCallBack runs the body inside the other domain. This is why each Body method is
            ' Shared and is reached through a CrossAppDomainDelegate.
            domain.DoCallBack(body)
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    ''' <summary>
    ''' A missing key gives Nothing, which leaves the client's Url unset.
    ''' </summary>
    Private Shared Function Setting(key As String) As String
        Return System.Configuration.ConfigurationManager.AppSettings(key)
    End Function

    <Fact>
    Public Sub CheckVatFindsRegisteredTraderOnly()
        Isolated(AddressOf CheckVatFindsRegisteredTraderOnlyBody)
    End Sub

    Private Shared Sub CheckVatFindsRegisteredTraderOnlyBody()
        Dim url = Setting("checkVatService.checkVatService")
        ' Two generated client classes share one address. The first one's checkVat returns the
        ' request date and fills valid, name and address through ByRef arguments. The second one
        ' serves the negative case.
        Dim client1 As New eu.europa.ec.checkVatService1() With {.Url = url}, client As New eu.europa.ec.checkVatService() With {.Url = url}
        Dim country = "DE", number = "123456789", valid As Boolean, name As String = Nothing, address As String = Nothing
        Dim requested = client1.checkVat(country, number, valid, name, address)
        Assert.True(valid)
        Assert.Equal("Muster Handel GmbH", name)
        ' The request date is compared with Date.Today, so a call that crosses midnight fails.
        Assert.Equal(Date.Today, requested.Date)
        ' Country and number are passed ByRef and may be rewritten by a call, so they are set
        ' again. The check below confirms the number comes back unchanged.
        country = "DE" : number = "999999999"
        client.checkVat(country, number, valid, name, address)
        Assert.False(valid)
        Assert.Equal("999999999", number)
    End Sub

    <Fact>
    Public Sub CheckVatApproxMatchesEachTraderField()
        Isolated(AddressOf CheckVatApproxMatchesEachTraderFieldBody)
    End Sub

    Private Shared Sub CheckVatApproxMatchesEachTraderFieldBody()
        Dim url = Setting("checkVatService.checkVatService")
        ' Every argument is passed ByRef. An empty type and a wrong street are sent so that the
        ' match codes differ from field to field.
        Dim country = "DE", number = "123456789", name = "Muster Handel GmbH", type = "", street = "Falsche Strasse 9",
            postcode = "10115", city = "Berlin", valid As Boolean, address As String = Nothing,
            nameMatch As eu.europa.ec.matchCode, nameGiven As Boolean, typeMatch As eu.europa.ec.matchCode, typeGiven As Boolean,
            streetMatch As eu.europa.ec.matchCode, streetGiven As Boolean, postMatch As eu.europa.ec.matchCode, postGiven As Boolean,
            cityMatch As eu.europa.ec.matchCode, cityGiven As Boolean, requestId As String = Nothing
        ' "Call New … With" invokes the method on an unnamed client. "FR" and "12345678901" are
        ' the requester's own country and number.
        Call New eu.europa.ec.checkVatService1() With {.Url = url}.checkVatApprox(country, number, name, type, street, postcode, city, "FR", "12345678901",
            valid, address, nameMatch, nameGiven, typeMatch, typeGiven, streetMatch, streetGiven, postMatch, postGiven,
            cityMatch, cityGiven, requestId)
        Assert.True(valid)
        Assert.Equal(eu.europa.ec.matchCode.valid, nameMatch)
        ' The street sent does not match the registered address, so it is invalid, while the name
        ' and city match.
        Assert.Equal(eu.europa.ec.matchCode.invalid, streetMatch)
        Assert.Equal(eu.europa.ec.matchCode.valid, cityMatch)
        ' An empty trader type counts as not given.
        Assert.False(typeGiven)
        Assert.False(String.IsNullOrEmpty(requestId))
    End Sub

    <Fact>
    Public Sub CheckVatAsyncRaisesCompleted()
        Isolated(AddressOf CheckVatAsyncRaisesCompletedBody)
    End Sub

    Private Shared Sub CheckVatAsyncRaisesCompletedBody()
        Dim url = Setting("checkVatService.checkVatService")
        Dim client As New eu.europa.ec.checkVatService() With {.Url = url}
        ' The event lets the test thread wait for checkVatCompleted, which is raised on another
        ' thread.
        Dim done As New Threading.ManualResetEvent(False), result As eu.europa.ec.checkVatCompletedEventArgs = Nothing
        AddHandler client.checkVatCompleted, Sub(s, e)
                                                 result = e
                                                 done.Set()
                                             End Sub
        client.checkVatAsync("FR", "12345678901")
        ' The wait is capped at 20 seconds, so a missing event fails the test instead of hanging
        ' it. Without this check, result would still be Nothing.
        Assert.True(done.WaitOne(20000))
        Assert.Null(result.Error)
        Assert.True(result.valid)
        Assert.Equal("Exemple Commerce SARL", result.name)
    End Sub

    <Fact>
    Public Sub LicenceServiceRefuses()
        Isolated(AddressOf LicenceServiceRefusesBody)
    End Sub

    Private Shared Sub LicenceServiceRefusesBody()
        Dim url = Setting("K:kartlic.SolmevelServices")
        Dim client As New kartlic.SolmevelServices() With {.Url = url}, licence As Byte() = Nothing
        ' IssueFreeLicense reports its outcome through the returned enum. The licence is passed
        ' ByRef and stays Nothing on refusal.
        Assert.Equal(kartlic.LicenseService.Refused, client.IssueFreeLicense("shop.example", 1, licence))
        Assert.Null(licence)
        Dim done As New Threading.ManualResetEvent(False), result As kartlic.IssueTrialLicenseCompletedEventArgs = Nothing
        AddHandler client.IssueTrialLicenseCompleted, Sub(s, e)
                                                          result = e
                                                          done.Set()
                                                      End Sub
        ' The trailing Nothing is the user state that the Completed event hands back.
        client.IssueTrialLicenseAsync("shop.example", 1, Nothing)
        Assert.True(done.WaitOne(20000))
        Assert.Equal(kartlic.LicenseService.Refused, result.Result)
        Assert.Null(result.License)
    End Sub

End Class
