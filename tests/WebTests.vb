Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>The site's pages over HTTP against the started site (http://127.0.0.1:8080),
''' with rows of the tests' own (names starting "WTest", IDs from 990001, orders' IDs given so
''' that no other test's ID range takes them).</summary>
Public Class WebTests
    Implements IDisposable

    Private Const Site As String = "http://127.0.0.1:8080/"
    ''' <summary>
    ''' Customer ID that owns every order the tests insert, so Dispose can remove those orders and
    ''' their invoice rows by this one value.
    ''' </summary>
    Private Const Customer As Integer = 990001
    Private ReadOnly Http As New HttpClient()

    ''' <summary>
    ''' Calls Dispose first so rows left by an earlier interrupted run cannot break this test; xUnit
    ''' builds a new instance for each Fact and disposes it afterwards, so cleanup runs both before
    ''' and after each test.
    ''' </summary>
    Public Sub New()
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Exec("DELETE FROM tblKartrisPages WHERE PAGE_Name LIKE 'WTest%'")
        Db.Exec("DELETE FROM tblKartrisStatistics WHERE ST_ItemID BETWEEN 990001 AND 990009")
        Db.Exec("DELETE FROM tblKartrisLanguageElements WHERE LE_ParentID BETWEEN 990001 AND 990009")
        Db.Exec("DELETE FROM tblKartrisSearchStatistics WHERE SS_Keyword LIKE 'wtest%'")
        ' Invoice rows must go before their orders, because this join reaches them only through
        ' the order's customer; once the orders are gone these rows could no longer be found this
        ' way.
        Db.Exec("DELETE r FROM tblKartrisInvoiceRows r JOIN tblKartrisOrders o ON o.O_ID = r.IR_OrderNumberID WHERE o.O_CustomerID = @p0", Customer)
        Db.Exec("DELETE FROM tblKartrisOrders WHERE O_CustomerID = @p0", Customer)
    End Sub

    ''' <summary>
    ''' Blocks on each task's Result and checks the status before reading the body, so a wrong
    ''' status fails here rather than on a later content check.
    ''' </summary>
    Private Function GetPage(path As String, Optional status As HttpStatusCode = HttpStatusCode.OK) As String
        Dim res = Http.GetAsync(Site & path).Result
        Assert.Equal(status, res.StatusCode)
        Return res.Content.ReadAsStringAsync().Result
    End Function

    <Fact>
    Public Sub NotFoundPageShowsItsTextsFromTheLanguageStrings()
        ' Keeps the current value so the Finally block can put it back even when an assertion
        ' fails.
        Dim old = Db.Scalar("SELECT LS_Value FROM tblKartrisLanguageStrings WHERE LS_Name = 'PageTitle_404' AND LS_LangID = 1")
        Db.Exec("UPDATE tblKartrisLanguageStrings SET LS_Value = 'WTest lost' WHERE LS_Name = 'PageTitle_404' AND LS_LangID = 1")
        Try
            ' The 404 page requested directly answers OK, while an unknown page answers NotFound,
            ' and both must show the same texts.
            For Each html In {GetPage("404.aspx"), GetPage("WTest-missing.aspx", HttpStatusCode.NotFound)}
                Assert.Contains("<h1>WTest lost</h1>", html)
                Assert.Contains("Sorry, the page you asked for does not exist", html)
                Assert.Contains("Return to the home page</a>", html)
            Next
        Finally
            Db.Exec("UPDATE tblKartrisLanguageStrings SET LS_Value = @p0 WHERE LS_Name = 'PageTitle_404' AND LS_LangID = 1", old)
        End Try
    End Sub

    <Fact>
    Public Sub CustomPagesListsAPageAndSavesIt()
        Db.Exec("INSERT INTO tblKartrisPages (PAGE_Name, LANG_ID, PAGE_Title, PAGE_Text, PAGE_DateAdded, PAGE_LastUpdated, PAGE_Live) VALUES ('WTest-about', 1, 'WTest old title', 'Hello', NOW(), NOW(), 1)")
        ' The ID is read back because the database assigns it on insert.
        Dim id = Db.Scalar("SELECT PAGE_ID FROM tblKartrisPages WHERE PAGE_Name = 'WTest-about'")
        Dim url = "Admin_CustomPages.aspx?PAGE_ID=" & id.ToString()
        Dim html = GetPage(url)
        Assert.Contains(">WTest-about</a></td><td>WTest old title</td>", html)
        Assert.DoesNotContain("Your changes have been saved.", html)

        ' The postback: every input of the form as the GET gave it, a new title, the save button.
        Dim form As New Dictionary(Of String, String)
        ' Rebuilds the postback from the GET's markup, hidden state fields included; submit inputs
        ' are skipped so only the Save button is posted, and disabled ones are skipped as a
        ' browser would not send them. An input with no value attribute gets an empty string
        ' because a failed match yields an empty group.
        For Each tag As Match In Regex.Matches(html, "<input [^>]*>")
            Dim name = Regex.Match(tag.Value, "name=""([^""]*)""").Groups(1).Value
            If name = "" OrElse tag.Value.Contains("type=""submit""") OrElse tag.Value.Contains("disabled=") Then Continue For
            ' Attribute values are HTML-decoded because FormUrlEncodedContent applies its own
            ' encoding when sending.
            form(name) = WebUtility.HtmlDecode(Regex.Match(tag.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        ' Single throws unless exactly one field name ends in "$txtTitle"; the Save button's name
        ' is then built by swapping that suffix, which relies on both controls sharing the same
        ' name prefix.
        Dim title = form.Keys.Single(Function(k) k.EndsWith("$txtTitle"))
        form(title) = "WTest new title"
        form(title.Replace("$txtTitle", "$btnSave")) = "Save"
        Dim res = Http.PostAsync(Site & url, New FormUrlEncodedContent(form)).Result
        Assert.Equal(HttpStatusCode.OK, res.StatusCode)
        html = res.Content.ReadAsStringAsync().Result
        Assert.Contains("Your changes have been saved.", html)
        Assert.Contains(">WTest-about</a></td><td>WTest new title</td>", html)
        ' A fresh GET shows the new title came from the database, not only from the postback's
        ' reply.
        Assert.Contains(">WTest-about</a></td><td>WTest new title</td>", GetPage(url))
    End Sub

    <Fact>
    Public Sub StatisticsPageShowsEachTabsFigures()
        Dim hit = "INSERT INTO tblKartrisStatistics (ST_Type, ST_ItemParentID, ST_ItemID, ST_Date, ST_IP) VALUES (@p0, 0, @p1, NOW(), '127.0.0.1')"
        Dim name = "INSERT INTO tblKartrisLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Data) VALUES (1, @p0, 1, @p1, @p2)"
        ' Three category hits and two product hits give the counts 3 and 2 checked below.
        For i = 1 To 3 : Db.Exec(hit, "c", 990001) : Next
        For i = 1 To 2 : Db.Exec(hit, "p", 990002) : Next
        Db.Exec(name, 1, 990001, "WTest category")
        Db.Exec(name, 2, 990002, "WTest product")
        ' Two orders are paid and one is not; all three fall in the same year and month.
        Db.Exec("INSERT INTO tblKartrisOrders (O_ID, O_CustomerID, O_Date, O_Paid, O_TotalPrice) VALUES (990001, @p0, '2091-07-05', 1, 1234.5), (990002, @p0, '2091-07-06', 1, 100), (990003, @p0, '2091-07-07', 0, 99)", Customer)
        ' Two rows for one keyword on different days, so the Searches tab must sum them: 20000 + 7
        ' = 20007.
        Db.Exec("INSERT INTO tblKartrisSearchStatistics (SS_Keyword, SS_Year, SS_Month, SS_Day, SS_Searches, SS_Date) VALUES ('wtestmug', 2091, 7, @p0, @p1, NOW())", 5, 20000)
        Db.Exec("INSERT INTO tblKartrisSearchStatistics (SS_Keyword, SS_Year, SS_Month, SS_Day, SS_Searches, SS_Date) VALUES ('wtestmug', 2091, 7, @p0, @p1, NOW())", 6, 7)

        Dim html = GetPage("Admin_Statistics.aspx")
        Assert.Contains("<li class=""active"">Category statistics</li><li>Product statistics</li><li>Orders</li><li>Searches</li>", html)
        Assert.Contains("<td>990001</td><td>WTest category</td><td>3</td>", html)
        Assert.Contains("<td>990002</td><td>WTest product</td><td>2</td>", html)
        ' Only the paid orders count: 2 orders totalling 1234.5 + 100 = 1334.5, shown with four
        ' decimals; the unpaid 99 is left out.
        Assert.Contains("<td>2091</td><td>7</td><td>2</td><td>1334.5000</td>", html)
        Assert.Contains("<td>wtestmug</td><td>20007</td>", html)
    End Sub

    <Fact>
    Public Sub InvoicePageShowsTheOrdersLines()
        Const order As Integer = 990011
        ' The order ID lies outside the statistics test's 990001–990003, and the shared customer
        ' lets Dispose remove it.
        Db.Exec("INSERT INTO tblKartrisOrders (O_ID, O_CustomerID, O_Date, O_Paid, O_BillingAddress, O_ShippingPrice, O_TotalPrice) VALUES (@p0, @p1, '2092-01-05', 0, 'WTest street 1', 2, 13.5)", order, Customer)
        Dim line = "INSERT INTO tblKartrisInvoiceRows (IR_OrderNumberID, IR_VersionCode, IR_VersionName, IR_Quantity, IR_PricePerItem, IR_TaxPerItem) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
        Db.Exec(line, order, "WT-1", "WTest mug", 2, 4.25D, 0.5D)
        Db.Exec(line, order, "WT-2", "WTest cup", 1, 2D, 0D)

        Dim html = GetPage("Invoice.aspx?O_ID=" & order & "&U_ID=" & Customer)
        Assert.Contains("<h1>Invoice " & order & "</h1>", html)
        Assert.Contains("WTest street 1", html)
        ' Line total is quantity times price plus tax: 2 × (4.25 + 0.50) = 9.50.
        Assert.Contains("<td>WT-1</td><td>WTest mug</td><td>&nbsp;</td><td>2</td><td>4.25</td><td>0.50</td><td>9.50</td>", html)
        Assert.Contains("<td>WT-2</td><td>WTest cup</td><td>&nbsp;</td><td>1</td><td>2.00</td><td>0.00</td><td>2.00</td>", html)
        ' The stored total 13.5 equals 9.50 + 2.00 for the lines plus 2 shipping.
        Assert.Contains("Total: 13.50", html)
    End Sub

End Class
