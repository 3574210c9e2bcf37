Imports kartrisBasketDataTableAdapters

''' <summary>Customers, orders, saved baskets, wish lists, discounts, affiliates and the mailing list
''' through CustomersTblAdptr, from the tests' own rows: users 96001-96003, orders 96001-96003,
''' baskets 96501-96503 (items 96601, 96602), version 96777, customer group 96001, product 96001.</summary>
Public Class CustomersTests
    Implements IDisposable

    ''' <summary>
    ''' Ann's ID is also the customer group ID (96001) she belongs to; Aff is the only user with
    ''' U_IsAffiliate set.
    ''' </summary>
    Private Const Ann As Integer = 96001, Ben As Integer = 96002, Aff As Integer = 96003
    Private Const O1 As Integer = 96001, O2 As Integer = 96002, O3 As Integer = 96003
    ''' <summary>
    ''' Basket + 1 and Basket + 2 are the baskets items get loaded into; Item + 1 and Ver + 1 are
    ''' the second basket value and its version.
    ''' </summary>
    Private Const Basket As Long = 96501, Item As Long = 96601, Ver As Integer = 96777

    Public Sub New()
        ' Dispose first clears what an interrupted run left behind, so the fixed IDs can be
        ' inserted again.
        Dispose()
        Db.Exec("INSERT INTO tblKartrisCustomerGroups (CG_ID, CG_Discount) VALUES (@p0, 5)", Ann)
        Dim user = "INSERT INTO tblKartrisUsers (U_ID, U_EmailAddress, U_Password, U_CustomerGroupID, U_CustomerDiscount, U_ML_RandomKey, U_IsAffiliate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)"
        ' Ann has her own discount of 3 on top of group 96001's 5, and the mailing-list key KEY-A
        ' that ConfirmMail checks.
        Db.Exec(user, Ann, "ann@customers.test", "annpw", Ann, 3, "KEY-A", False)
        Db.Exec(user, Ben, "ben@customers.test", "benpw", Nothing, 0, Nothing, False)
        Db.Exec(user, Aff, "aff@customers.test", "affpw", Nothing, 0, Nothing, True)
        ' @p5 is used twice, so the affiliate total equals the order total; at 10 percent, O1 and
        ' O2 earn 10 + 5 = 15.
        Dim order = "INSERT INTO tblKartrisOrders (O_ID, O_CustomerID, O_Date, O_Paid, O_Sent, O_LanguageID, O_TotalPrice, O_AffiliateID, O_AffiliatePercentage, O_AffiliateTotalPrice) VALUES (@p0, @p1, @p2, @p3, @p4, 1, @p5, @p6, 10, @p5)"
        ' O1 is paid and sent, O2 is paid but not sent, and O3 is unpaid and has no affiliate; the
        ' dates make O3 the newest.
        Db.Exec(order, O1, Ann, New Date(2024, 3, 5, 10, 0, 0), True, True, 100D, Aff)
        Db.Exec(order, O2, Ann, New Date(2024, 3, 6, 10, 0, 0), True, False, 50D, Aff)
        Db.Exec(order, O3, Ann, New Date(2024, 3, 7, 10, 0, 0), False, False, 20D, Nothing)
        Dim line = "INSERT INTO tblKartrisInvoiceRows (IR_OrderNumberID, IR_VersionCode, IR_VersionName, IR_Quantity, IR_PricePerItem, IR_TaxPerItem) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
        ' Two CT-DL at 10 plus 2 tax each make the first row's IR_RowTotal of 24.
        Db.Exec(line, O1, "CT-DL", "Manual download", 2, 10D, 2D)
        Db.Exec(line, O1, "CT-BOX", "Boxed manual", 1, 5D, 1D)
        Db.Exec(line, O2, "CT-DL", "Manual download", 1, 10D, 2D)
        ' Only CT-DL has a download, so downloads come from O1 and O2.
        Db.Exec("INSERT INTO tblKartrisVersionDownloads (VD_VersionCode, VD_DownloadInfo) VALUES ('CT-DL', 'manual.pdf')")
        ' Basket 96501 holds Item (version Ver, quantity 2) and Item + 1 (version Ver + 1,
        ' quantity 1); these are the two items every saved basket and wish list below carries.
        Db.Exec("INSERT INTO tblKartrisBasketValues (BV_ID, BV_ParentType, BV_ParentID, BV_VersionID, BV_Quantity) VALUES (@p0, 'b', @p1, @p2, 2), (@p0 + 1, 'b', @p1, @p2 + 1, 1)", Item, Basket, Ver)
        ' Option 31 on Item is what GetOptionText reads back as Red.
        Db.Exec("INSERT INTO tblKartrisBasketOptionValues (BSKOPT_BasketValueID, BSKTOPT_OptionID) VALUES (@p0, 31)", Item)
        ' Only Ver gets a name, in language 1; the public wish list reads it as V_Name.
        Db.Exec("INSERT INTO tblKartrisLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Data) VALUES (1, 3, 1, @p0, 'Manual')", Ver)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Besides the test baskets, items that SaveBasket and SaveWishList placed under the test
        ' users' saved baskets ('s') and wish lists ('w') are found through those parent rows.
        Dim items = "SELECT BV_ID FROM tblKartrisBasketValues WHERE (BV_ParentType = 'b' AND BV_ParentID BETWEEN 96501 AND 96503)" &
            " OR (BV_ParentType = 's' AND BV_ParentID IN (SELECT SBSKT_ID FROM tblKartrisSavedBaskets WHERE SBSKT_UserID BETWEEN 96001 AND 96003))" &
            " OR (BV_ParentType = 'w' AND BV_ParentID IN (SELECT WL_ID FROM tblKartrisWishLists WHERE WL_UserID BETWEEN 96001 AND 96003))"
        ' Option values and basket values go before saved baskets and wish lists, because the item
        ' query finds their items only while the parent rows still exist.
        Db.Exec("DELETE FROM tblKartrisBasketOptionValues WHERE BSKOPT_BasketValueID IN (" & items & ")")
        Db.Exec("DELETE FROM tblKartrisBasketValues WHERE BV_ID IN (SELECT BV_ID FROM (" & items & ") x)")
        Db.Exec("DELETE FROM tblKartrisSavedBaskets WHERE SBSKT_UserID BETWEEN 96001 AND 96003")
        Db.Exec("DELETE FROM tblKartrisWishLists WHERE WL_UserID BETWEEN 96001 AND 96003")
        Db.Exec("DELETE FROM tblKartrisInvoiceRows WHERE IR_OrderNumberID BETWEEN 96001 AND 96003")
        ' Affiliate payments and log rows are found by Aff alone, as the affiliate test creates
        ' them without fixed IDs.
        Db.Exec("DELETE FROM tblKartrisAffiliatePayments WHERE AFP_AffiliateID = @p0", Aff)
        Db.Exec("DELETE FROM tblKartrisAffiliateLog WHERE AFLG_AffiliateID = @p0", Aff)
        Db.Exec("DELETE FROM tblKartrisOrders WHERE O_ID BETWEEN 96001 AND 96003")
        ' The e-mail pattern also takes users of the test domain under other IDs.
        Db.Exec("DELETE FROM tblKartrisUsers WHERE U_ID BETWEEN 96001 AND 96003 OR U_EmailAddress LIKE '%@customers.test'")
        Db.Exec("DELETE FROM tblKartrisCustomerGroups WHERE CG_ID = @p0", Ann)
        ' From here down go the rows that the discount, option and update tests insert themselves.
        Db.Exec("DELETE FROM tblKartrisCustomerGroupPrices WHERE CGP_VersionID = @p0", Ver)
        Db.Exec("DELETE FROM tblKartrisQuantityDiscounts WHERE QD_VersionID = @p0", Ver)
        Db.Exec("DELETE FROM tblKartrisHandlingCharges WHERE HC_ShippingCountryID = 96001")
        Db.Exec("DELETE FROM tblKartrisPromotionTexts WHERE PROMT_PromotionID BETWEEN 96001 AND 96002")
        Db.Exec("DELETE FROM tblKartrisPromotions WHERE PROM_ID BETWEEN 96001 AND 96002")
        Db.Exec("DELETE FROM tblKartrisOptionTexts WHERE OT_OptionID = 31 AND OT_LanguageID = 1")
        Db.Exec("DELETE FROM tblKartrisCustomizations WHERE CZ_VersionID = @p0", Ver)
        Db.Exec("DELETE FROM tblKartrisVersionDownloads WHERE VD_VersionCode = 'CT-DL'")
        Db.Exec("DELETE FROM tblKartrisProductCategoryLink WHERE PCAT_ProductID = 96001")
        Db.Exec("DELETE FROM tblKartrisLanguageElements WHERE LE_TypeID = 3 AND LE_ParentID = @p0", Ver)
        Db.Exec("DELETE FROM tblKartrisCustomers WHERE CustomerUsername LIKE 'ctest%'")
    End Sub

    ''' <summary>
    ''' Values stay boxed, so expected arrays use CObj and the column's own type: a boxed Integer
    ''' does not equal a boxed Long, hence the CLng for BV_VersionID.
    ''' </summary>
    Private Shared Function Col(t As DataTable, name As String) As Object()
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) r(name)).ToArray()
    End Function

    <Fact>
    Public Sub CustomerLookupAndMailConfirmation()
        Dim a As New CustomersTblAdptr()
        ' With an ID, the e-mail and password are Nothing; without one, the pair must match, and a
        ' wrong password gives no rows.
        Assert.Equal("ann@customers.test", a.GetCustomer(Ann, Nothing, Nothing)(0).U_EmailAddress)
        Assert.Equal({CObj(Ben)}, Col(a.GetCustomer(Nothing, "ben@customers.test", "benpw"), "U_ID"))
        Assert.Empty(a.GetCustomer(Nothing, "ben@customers.test", "wrong").Rows)
        ' A wrong key returns nothing and leaves U_ML_SendMail False; the next assertion checks
        ' this before the right key sets it True.
        Assert.Empty(a.ConfirmMail(Ann, "WRONG", New Date(2024, 1, 1), "10.0.0.1").Rows)
        Assert.Equal(False, a.GetCustomer(Ann, Nothing, Nothing).Rows(0)("U_ML_SendMail"))
        Dim confirmed = a.ConfirmMail(Ann, "KEY-A", New Date(2024, 1, 1), "10.0.0.1")
        Assert.Equal("ann@customers.test", confirmed(0).U_EmailAddress)
        Assert.Equal(True, a.GetCustomer(Ann, Nothing, Nothing).Rows(0)("U_ML_SendMail"))
    End Sub

    <Fact>
    Public Sub OrdersOrderDetailsAndInvoice()
        Dim a As New CustomersTblAdptr()
        ' Newest first, the last two arguments select rows 1-2 (O3, O2) and 3-4 (O1); with type 1
        ' the TotalRec column counts all three orders, the unpaid one included.
        Assert.Equal({CObj(O3), O2}, Col(a.GetCustomerOrders(0, Ann, 1, 2), "O_ID"))
        Assert.Equal({CObj(O1)}, Col(a.GetCustomerOrders(0, Ann, 3, 4), "O_ID"))
        Assert.Equal(3L, CLng(a.GetCustomerOrders(1, Ann, 1, 2).Rows(0)("TotalRec")))
        Dim details = a.GetOrderDetails(O1)
        Assert.Equal("ann@customers.test", details(0).U_EmailAddress)
        Assert.Equal(100D, CDec(details.Rows(0)("O_TotalPrice")))
        Dim lines = a.GetInvoice(O1, Ann, 0)
        Assert.Equal({CObj("CT-DL"), "CT-BOX"}, Col(lines, "IR_VersionCode"))
        Assert.Equal(24D, CDec(lines.Rows(0)("IR_RowTotal")))
        ' The invoice is empty for Ben because O1 is Ann's; type 1 returns the order itself with
        ' its O_Date.
        Assert.Empty(a.GetInvoice(O1, Ben, 0).Rows)
        Assert.Equal(New Date(2024, 3, 5, 10, 0, 0), a.GetInvoice(O1, Ann, 1).Rows(0)("O_Date"))
        ' Downloads, newest first: paid orders, sent ones when they must be, since a date.
        Assert.Equal({CObj(O2), O1}, Col(a.GetDownloadableProducts(Ann, False, Nothing), "O_ID"))
        ' Requiring sent orders leaves only O1; from 6 March on only O2, placed at 10:00 that day,
        ' counts, giving its single manual.pdf row.
        Assert.Equal({CObj(O1)}, Col(a.GetDownloadableProducts(Ann, True, Nothing), "O_ID"))
        Assert.Equal({CObj("manual.pdf")}, Col(a.GetDownloadableProducts(Ann, False, New Date(2024, 3, 6)), "VD_DownloadInfo"))
    End Sub

    <Fact>
    Public Sub SavedBasketsAndWishLists()
        Dim a As New CustomersTblAdptr()
        ' The saved basket keeps the date given here as SBSKT_DateTimeAdded.
        a.SaveBasket(Ann, "Winter", Basket, New Date(2024, 4, 1))
        Dim saved = a.GetSavedBasket(0, Ann, 1, 10)
        Assert.Equal({CObj("Winter")}, Col(saved, "SBSKT_Name"))
        Assert.Equal(New Date(2024, 4, 1), saved.Rows(0)("SBSKT_DateTimeAdded"))
        Assert.Equal(1L, CLng(a.GetSavedBasket(1, Ann, 1, 10).Rows(0)("TotalRec")))
        ' The saved basket loads into another basket, which becomes a wish list.
        a.LoadSavedBasket(CLng(saved.Rows(0)("SBSKT_ID")), Basket + 1, New Date(2024, 4, 2))
        ' A Nothing wish-list ID with a basket creates a new list from that basket's items.
        a.SaveWishList(Nothing, CInt(Basket + 1), Ann, "Birthday", "open-sesame", "For my birthday", New Date(2024, 5, 1))
        Dim lists = a.GetWishList(0, Ann, 1, 10, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal({CObj("Birthday")}, Col(lists, "WL_Name"))
        Dim wl = CLng(lists.Rows(0)("WL_ID"))
        ' Type 1 returns the count of Ann's lists in TotalRec.
        Assert.Equal(1L, CLng(a.GetWishList(1, Ann, 1, 10, Nothing, Nothing, Nothing, Nothing).Rows(0)("TotalRec")))
        ' Changing the wish list without a basket keeps its items.
        a.SaveWishList(wl, Nothing, Ann, "Birthday 40", "open-sesame", "Forty", New Date(2024, 5, 2))
        ' Type 2 reads one list by ID, and only for its owner; Ben gets nothing.
        Dim one = a.GetWishList(2, Ann, Nothing, Nothing, CInt(wl), Nothing, Nothing, Nothing)
        Assert.Equal("Forty", one.Rows(0)("WL_Message"))
        Assert.Empty(a.GetWishList(2, Ben, Nothing, Nothing, CInt(wl), Nothing, Nothing, Nothing).Rows)
        ' Type 3 opens a list by owner e-mail and password in language 1; its items are the two
        ' copied from basket 96501, and only Ver has a name.
        Dim pub = a.GetWishList(3, Nothing, Nothing, Nothing, Nothing, "ann@customers.test", "open-sesame", 1)
        Assert.Equal({CObj(CLng(Ver)), CLng(Ver + 1)}, Col(pub, "BV_VersionID"))
        Assert.Equal("Manual", pub.Rows(0)("V_Name"))
        Assert.Empty(a.GetWishList(3, Nothing, Nothing, Nothing, Nothing, "ann@customers.test", "wrong", 1).Rows)
        ' The wish list loads into a basket, which becomes Ben's wish list with the same items.
        a.LoadWishlist(wl, Basket + 2, New Date(2024, 6, 1))
        ' An ID of 0 also creates a new list, here Ben's, from the basket the wish list was loaded
        ' into, so it shows both items.
        a.SaveWishList(0, CInt(Basket + 2), Ben, "Copy", "pw", Nothing, New Date(2024, 6, 1))
        Assert.Equal(2, a.GetWishList(3, Nothing, Nothing, Nothing, Nothing, "ben@customers.test", "pw", 1).Rows.Count)
    End Sub

    <Fact>
    Public Sub DiscountsPricesChargesPromotionsAndOptions()
        ' The group price of 9.5 is for group 96001, which only Ann belongs to.
        Db.Exec("INSERT INTO tblKartrisCustomerGroupPrices (CGP_CustomerGroupID, CGP_VersionID, CGP_Price) VALUES (@p0, @p1, 9.5)", Ann, Ver)
        ' The breaks are at 10 and 50: 20 gets 8, 50 gets 7, and 5 is under both, so nothing comes
        ' back.
        Db.Exec("INSERT INTO tblKartrisQuantityDiscounts (QD_VersionID, QD_Quantity, QD_Price) VALUES (@p0, 10, 8), (@p0, 50, 7)", Ver)
        ' The charge is 2.5; the expected tax of 0.5 is 20 percent of it, matching the 20 passed
        ' to GetOrderHandlingCharge.
        Db.Exec("INSERT INTO tblKartrisHandlingCharges (HC_ShippingCountryID, HC_Charge) VALUES (96001, 2.5)")
        ' 96001 has no end date and 96002 ended in 2001, so only Spring sale is current; Contains
        ' is used because other promotions may exist.
        Db.Exec("INSERT INTO tblKartrisPromotions (PROM_ID, PROM_StartDate, PROM_EndDate) VALUES (96001, '2000-01-01', NULL), (96002, '2000-01-01', '2001-01-01')")
        Db.Exec("INSERT INTO tblKartrisPromotionTexts (PROMT_PromotionID, PROMT_LanguageID, PROMT_Name) VALUES (96001, 1, 'Spring sale'), (96002, 1, 'Old sale')")
        Db.Exec("INSERT INTO tblKartrisOptionTexts (OT_OptionID, OT_LanguageID, OT_Text) VALUES (31, 1, 'Red')")
        Db.Exec("INSERT INTO tblKartrisCustomizations (CZ_VersionID, CZ_Type, CZ_Description, CZ_Cost) VALUES (@p0, 'r', 'Engraving', 4)", Ver)
        Db.Exec("INSERT INTO tblKartrisProductCategoryLink (PCAT_ProductID, PCAT_CategoryID) VALUES (96001, 96100)")
        Dim a As New CustomersTblAdptr()
        ' 8 is Ann's own 3 plus her group's 5; with False only the group's 5 comes back.
        Assert.Equal(8.0, CDbl(a.GetCustomerDiscount(Ann, True).Rows(0)("CustomerDiscount")))
        Assert.Equal(5.0, CDbl(a.GetCustomerDiscount(Ann, False).Rows(0)("CustomerDiscount")))
        Assert.Equal(9.5D, CDec(a.GetCustomerGroupPrice(Ann, Ver).Rows(0)("CGP_Price")))
        Assert.Empty(a.GetCustomerGroupPrice(Ben, Ver).Rows)
        Assert.Equal(8D, CDec(a.GetQtyDiscount(Ver, 20).Rows(0)("QD_Price")))
        Assert.Equal(7D, CDec(a.GetQtyDiscount(Ver, 50).Rows(0)("QD_Price")))
        Assert.Empty(a.GetQtyDiscount(Ver, 5).Rows)
        Dim charge = a.GetOrderHandlingCharge(96001, 20)
        Assert.Equal(2.5D, CDec(charge.Rows(0)("OrderHandlingCharge")))
        Assert.Equal(0.5D, CDec(charge.Rows(0)("OrderHandlingChargeTax")))
        Dim promotions = Col(a.GetPromotions(1), "PROM_Name")
        Assert.Contains("Spring sale", promotions)
        Assert.DoesNotContain("Old sale", promotions)
        Assert.Equal({CObj("Red")}, Col(a.GetOptionText(1, CInt(Item)), "OT_Text"))
        Assert.Equal({CObj("Engraving")}, Col(a.GetCustomization(Ver), "CZ_Description"))
        Assert.Equal({CObj(96100)}, Col(a.GetCategoryID(96001), "CAT_ID"))
    End Sub

    <Fact>
    Public Sub AffiliatesLogCommissionReportPaymentsAndUpdates()
        Dim a As New CustomersTblAdptr()
        ' Two hits on 5 March 2024, at 9:00 and 11:00, make the single day-5 row with 2 hits.
        a.UpdateAffiliateLog(Aff, "http://ref.test/", "10.0.0.2", "p=1", New Date(2024, 3, 5, 9, 0, 0))
        a.UpdateAffiliateLog(Aff, "http://ref.test/", "10.0.0.3", "p=2", New Date(2024, 3, 5, 11, 0, 0))
        ' Type 1 sets Ben's affiliate to Aff; type 2 sets Aff's commission to 12.5.
        a.UpdateAffiliate(1, Ben, Nothing, Aff)
        a.UpdateAffiliate(2, Aff, 12.5, Nothing)
        Assert.Equal(Aff, CInt(a.GetCustomer(Ben, Nothing, Nothing).Rows(0)("U_AffiliateID")))
        Assert.Equal(12.5, CDbl(a.GetCustomer(Aff, Nothing, Nothing).Rows(0)("U_AffiliateCommission")))
        Dim hits = a.GetAffiliateData(1, Aff, 3, 2024)
        Assert.Equal(5, CInt(hits.Rows(0)("Day")))
        Assert.Equal(2L, CLng(hits.Rows(0)("Hits")))
        Assert.Equal(2, a.GetAffiliateData(2, Aff, 3, 2024).Rows.Count)
        ' O3 has no affiliate, so the list holds the paid O2 and O1, newest first; type 1 totals
        ' 10 percent of 50 and 100 as 15.
        Assert.Equal({CObj(O2), O1}, Col(a._GetAffiliateCommission(0, Aff, False, 1, 10), "O_ID"))
        Assert.Equal(15D, CDec(a._GetAffiliateCommission(1, Aff, Nothing, 1, 10).Rows(0)("Commission")))
        ' Single picks Aff's row from a month other affiliates may share; it shows 2 hits and 2
        ' orders.
        Dim month = a._GetAffiliateReport(0, 3, 2024, Nothing, Nothing, Nothing, Nothing, Nothing).Rows.Cast(Of DataRow)().Single(Function(r) CInt(r("AffiliateID")) = Aff)
        Assert.Equal({2L, 2L}, {CLng(month("Hits")), CLng(month("Orders"))})
        ' Paying out takes both paid orders; one is then taken out of the payment again.
        Dim payment = a._AddAffiliatePayments(Aff, New Date(2024, 4, 1))
        Assert.Equal(15D, CDec(payment.Rows(0)("Commission")))
        Assert.Equal(2L, CLng(a._GetAffiliateReport(2, Nothing, Nothing, New Date(2024, 1, 1), True, Aff, 1, 10).Rows(0)("TotalRec")))
        ' Type 0 takes O2 out of the payment, after which the type 1 report with False lists just
        ' O2; type 1 with the payment's AFP_ID puts it back, leaving no commission rows under
        ' False.
        a._UpdateAffiliateOrders(0, Nothing, O2)
        Assert.Equal({CObj(O2)}, Col(a._GetAffiliateReport(1, Nothing, Nothing, New Date(2024, 1, 1), False, Aff, 1, 10), "O_ID"))
        a._UpdateAffiliateOrders(1, CInt(payment.Rows(0)("AFP_ID")), O2)
        Assert.Empty(a._GetAffiliateCommission(0, Aff, False, 1, 10).Rows)
    End Sub

    <Fact>
    Public Sub MailingListAndMailFormat()
        Dim a As New CustomersTblAdptr()
        ' Ben joins the mailing list with key KEY-B and format t; ConfirmMail then accepts that
        ' key.
        a.UpdateMailingList("ben@customers.test", New Date(2024, 2, 1), "10.0.0.4", "KEY-B", "t", 2)
        Assert.Equal("t", a.GetCustomer(Ben, Nothing, Nothing).Rows(0)("U_ML_Format"))
        Assert.Equal("ben@customers.test", a.ConfirmMail(Ben, "KEY-B", New Date(2024, 2, 2), "10.0.0.4")(0).U_EmailAddress)
        ' Type 1 sets format h and language 1; U_ML_SendMail is already True from the confirmation
        ' above.
        a.UpdateMailFormat(1, Ben, "h")
        Dim row = a.GetCustomer(Ben, Nothing, Nothing).Rows(0)
        Assert.Equal({CObj("h"), 1, True}, {row("U_ML_Format"), CInt(row("U_LanguageID")), row("U_ML_SendMail")})
    End Sub

    <Fact>
    Public Sub UpdateWritesAChangedAndADeletedCustomer()
        ' These customers carry the ctest prefix, which Dispose removes them by.
        Db.Exec("INSERT INTO tblKartrisCustomers (CustomerUsername, CustomerStatus) VALUES ('ctest-keep', 1), ('ctest-gone', 2)")
        Dim a As New CustomersTblAdptr()
        Dim t = a.GetData()
        Dim rows = t.Rows.Cast(Of DataRow)().ToList()
        rows.Single(Function(r) CStr(r("CustomerUsername")) = "ctest-keep")("CustomerUsername") = "ctest-renamed"
        rows.Single(Function(r) CStr(r("CustomerUsername")) = "ctest-gone").Delete()
        ' Update writes one changed and one deleted row, so it reports 2; other customers in the
        ' table are filtered out by prefix.
        Assert.Equal(2, a.Update(t))
        Dim names = Col(a.GetData(), "CustomerUsername").Select(Function(o) CStr(o)).Where(Function(s) s.StartsWith("ctest")).ToArray()
        Assert.Equal({"ctest-renamed"}, names)
    End Sub

End Class
