Imports kartrisProductsDataTableAdapters
Imports kartrisCategoriesDataTableAdapters

''' <summary>Products, related products and the category tree, from a catalogue of the
''' tests' own (languages 221 and 222, IDs from 99100 to 99599).</summary>
Public Class CatalogueTests
    Implements IDisposable

    ''' <summary>
    ''' Languages made only for these tests; Dispose removes them by these two IDs, and Lang2
    ''' carries just two names, so it shows which lookups read a second language.
    ''' </summary>
    Private Const Lang As Byte = 221
    Private Const Lang2 As Byte = 222

    ''' <summary>
    ''' Dispose runs first, so rows left by a run that stopped before its own cleanup are gone
    ''' before the same fixed IDs are inserted again.
    ''' </summary>
    Public Sub New()
        Dispose()
        For Each l In {New Object() {Lang, "xx-CT"}, New Object() {Lang2, "xx-CU"}}
            Db.Exec("INSERT INTO tblKartrisLanguages (LANG_ID, LANG_LiveFront, LANG_LiveBack, LANG_Culture) VALUES (@p0, 1, 1, @p1)", l)
        Next
        ' One statement serves every name: LE_TypeID is 2 for products and 1 for categories, and
        ' LE_ParentID is the product or category ID.
        Dim name = "INSERT INTO tblKartrisLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Data) VALUES (@p0, @p1, 1, @p2, @p3)"
        ' Products: ID, live, featured, supplier, customer group, created, name.
        For Each p In {New Object() {99101, 1, 5, 901, Nothing, #1/1/2030#, "CTX Red shirt"},
                       New Object() {99102, 1, 0, 901, 3, #2/1/2030#, "CTX Blue shirt"},
                       New Object() {99103, 0, 2, 902, Nothing, #3/1/2030#, "CTX Green hat"},
                       New Object() {99104, 1, 0, 902, Nothing, #4/1/2030#, "CTX Scarf"}}
            ' Only 99102 is limited to a customer group (3), and only 99103 has P_Live 0, which
            ' the live-only lookups below leave out.
            Db.Exec("INSERT INTO tblKartrisProducts (P_ID, P_Live, P_Featured, P_SupplierID, P_CustomerGroupID, P_DateCreated) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", p(0), p(1), p(2), p(3), p(4), p(5))
            Db.Exec(name, Lang, 2, p(0), p(6))
        Next
        ' Only 99101 gets a Lang2 name, which GetByID and _GetProductInfoByID are checked against.
        Db.Exec(name, Lang2, 2, 99101, "CTX Rotes Hemd")
        ' 99101 has two versions, 10 with tax 2 and 12 with tax 2.4, so its MinPrice is 10 and its
        ' MinTax is 2.
        For Each v In {New Object() {99101, "CT-RS-S", 10, 2}, New Object() {99101, "CT-RS-L", 12, 2.4}, New Object() {99102, "CT-BS", 20, 4},
                       New Object() {99103, "CT-GH", 5, 1}, New Object() {99104, "CT-SC", 7, 1.4}}
            Db.Exec("INSERT INTO tblKartrisVersions (V_ProductID, V_CodeNumber, V_Price, V_Tax) VALUES (@p0, @p1, @p2, @p3)", v)
        Next
        ' Categories: ID, live, customer group, parent, order, name.
        For Each c In {New Object() {99200, 1, Nothing, 0, 1, "CTX Clothes"},
                       New Object() {99201, 1, Nothing, 99200, 2, "CTX Shirts"},
                       New Object() {99202, 1, 5, 99200, 1, "CTX Hats"},
                       New Object() {99203, 0, Nothing, 99200, 3, "CTX Hidden"}}
            ' 99202 is limited to customer group 5 and 99203 is not live; the paged and per-group
            ' category lookups are checked against both.
            Db.Exec("INSERT INTO tblKartrisCategories (CAT_ID, CAT_Live, CAT_CustomerGroupID) VALUES (@p0, @p1, @p2)", c(0), c(1), c(2))
            ' Parent 0 puts 99200 at the top of the tree; the order numbers sort the children of
            ' 99200 as 99202 (1), 99201 (2), 99203 (3).
            Db.Exec("INSERT INTO tblKartrisCategoryHierarchy (CH_ParentID, CH_ChildID, CH_OrderNo) VALUES (@p0, @p1, @p2)", c(3), c(0), c(4))
            Db.Exec(name, Lang, 1, c(0), c(5))
        Next
        ' Only 99200 has a Lang2 name, so the Lang2 category count is 1.
        Db.Exec(name, Lang2, 1, 99200, "CTX Kleidung")
        ' In 99201 the order numbers give 99102, 99101, 99104; 99101 also sits in 99200, so it has
        ' two parent categories.
        For Each l In {New Object() {99101, 99201, 2}, New Object() {99102, 99201, 1}, New Object() {99104, 99201, 3}, New Object() {99103, 99202, 1}, New Object() {99101, 99200, 1}}
            Db.Exec("INSERT INTO tblKartrisProductCategoryLink (PCAT_ProductID, PCAT_CategoryID, PCAT_OrderNo) VALUES (@p0, @p1, @p2)", l)
        Next
        ' 99101 is related to 99102 and to the non-live 99103: the raw related rows hold both, the
        ' live lookup only 99102.
        Db.Exec("INSERT INTO tblKartrisRelatedProducts (RP_ParentID, RP_ChildID) VALUES (99101, 99102), (99101, 99103)")
        ' Orders: ID, customer, date, paid; then their lines.
        For Each o In {New Object() {99301, 99501, #5/1/2031#, 1}, New Object() {99302, 99502, #5/2/2031#, 0}, New Object() {99303, 99503, #1/1/2020#, 1}}
            ' 99301 and 99303 are paid and 99302 is not; 99303 falls before the 2031 cut-off that
            ' GetTopList is given.
            Db.Exec("INSERT INTO tblKartrisOrders (O_ID, O_CustomerID, O_Date, O_Paid) VALUES (@p0, @p1, @p2, @p3)", o)
        Next
        For Each r In {New Object() {99301, "CT-RS-S", 1}, New Object() {99301, "CT-BS", 2}, New Object() {99302, "CT-RS-L", 1}, New Object() {99302, "CT-GH", 1},
                       New Object() {99302, "CT-BS", 1}, New Object() {99302, "CT-SC", 1}, New Object() {99303, "CT-BS", 9}, New Object() {99303, "CT-RS-S", 1}}
            Db.Exec("INSERT INTO tblKartrisInvoiceRows (IR_OrderNumberID, IR_VersionCode, IR_Quantity, IR_PricePerItem) VALUES (@p0, @p1, @p2, 1)", r)
        Next
    End Sub

    ''' <summary>
    ''' Rows that point at an order, product, category or language go before the row they point at;
    ''' each range matches the IDs the constructor uses.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Exec("DELETE FROM tblKartrisInvoiceRows WHERE IR_OrderNumberID BETWEEN 99300 AND 99399")
        Db.Exec("DELETE FROM tblKartrisOrders WHERE O_ID BETWEEN 99300 AND 99399")
        Db.Exec("DELETE FROM tblKartrisRelatedProducts WHERE RP_ParentID BETWEEN 99100 AND 99199")
        Db.Exec("DELETE FROM tblKartrisProductCategoryLink WHERE PCAT_ProductID BETWEEN 99100 AND 99199")
        Db.Exec("DELETE FROM tblKartrisCategoryHierarchy WHERE CH_ChildID BETWEEN 99200 AND 99299")
        Db.Exec("DELETE FROM tblKartrisCategories WHERE CAT_ID BETWEEN 99200 AND 99299")
        Db.Exec("DELETE FROM tblKartrisVersions WHERE V_ProductID BETWEEN 99100 AND 99199")
        Db.Exec("DELETE FROM tblKartrisProducts WHERE P_ID BETWEEN 99100 AND 99199")
        ' The 99100-99299 range takes both product and category names in one statement.
        Db.Exec("DELETE FROM tblKartrisLanguageElements WHERE LE_ParentID BETWEEN 99100 AND 99299")
        Db.Exec("DELETE FROM tblKartrisLanguages WHERE LANG_ID IN (@p0, @p1)", Lang, Lang2)
    End Sub

    ''' <summary>The IDs in a column of the rows of this catalogue, in the order given.</summary>
    Private Shared Function Ids(t As DataTable, Optional column As String = "P_ID") As Integer()
        ' Only IDs in the catalogue's 99100-99599 range are kept, in row order, so rows from other
        ' data in the same database don't change the expected arrays.
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(column))).Where(Function(i) i >= 99100 AndAlso i < 99600).ToArray()
    End Function

    <Fact>
    Public Sub ProductsAdapterReadsTheCatalogue()
        Dim a As New ProductsTblAdptr()
        Dim p = a.GetByID(99101, Lang)
        Assert.Equal(1, p.Count)
        Assert.Equal("CTX Red shirt", p(0).P_Name)
        Assert.Equal(10.0F, p(0).MinPrice)
        Assert.Equal(2.0F, p(0).MinTax)
        Assert.Equal(5, p(0).P_Featured)
        Assert.Equal("CTX Rotes Hemd", a.GetByID(99101, Lang2)(0).P_Name)

        Assert.Equal({99101, 99102}, Ids(a._GetBySupplier(Lang, 901)))
        Assert.Equal({99101, 99102, 99103, 99104}, Ids(a._GetData(Lang)))
        ' 99103 is featured too but not live, so only 99101 comes back; the call without a
        ' language, further down, returns both.
        Assert.Equal({99101}, Ids(a._GetFeaturedProducts(Lang)))
        Dim info = a._GetProductInfoByID(99101)
        Assert.Equal("CTX Rotes Hemd", info.First(Function(r) r("LANG_ID") = Lang2).P_Name)
        ' 99103, the only product with P_Live 0, gives no rows.
        Assert.Empty(a._GetProductInfoByID(99103))

        ' Pages of a category, in its order.
        Assert.Equal({99102, 99101}, Ids(a._GetProductsPageByCategoryID(Lang, 99201, 0, 2)))
        ' Page index 1 of size 2 holds the third product in category order, 99104.
        Assert.Equal({99104}, Ids(a._GetProductsPageByCategoryID(Lang, 99201, 1, 2)))
        ' The last argument is a customer group: with 0, 99102 (group 3) drops out, leaving 99101
        ' and 99104 by order number; with 3 and a page size of 1, 99102 comes first.
        Assert.Equal({99101, 99104}, Ids(a.GetProductsPageByCategoryID(Lang, 99201, 0, 10, 0)))
        Assert.Equal({99102}, Ids(a.GetProductsPageByCategoryID(Lang, 99201, 0, 1, 3)))
        ' The summary includes 99103 even though it is not live.
        Assert.Equal({99103}, Ids(a.GetSummaryByCatID(99202, Lang)))

        ' All four Lang names start with CTX; the order is not checked, so the IDs are sorted.
        Assert.Equal({99101, 99102, 99103, 99104}, Ids(a._SearchByName("CTX", Lang)).OrderBy(Function(i) i).ToArray())
        Assert.Equal({99101}, Ids(a._SearchByName("CTX Red", Lang)))
        Assert.Empty(a._SearchByName("CTX None", Lang))

        Assert.Equal({99200, 99201}, Ids(a.GetParentCategories(Lang, 99101), "CAT_ID"))
        Dim t As New kartrisProductsData.ProductsDataTable()
        Assert.Equal(2, a.FillParentCategories(t, Lang, 99101))
        Assert.Equal({99102}, Ids(a.GetRelatedProducts(99101, Lang)))
        Assert.Equal(1, a.FillRelatedProducts(t, 99101, Lang))

        ' Both featured products come back here, including the non-live 99103; Distinct lets the
        ' check hold whether or not an ID repeats.
        Assert.Equal({99101, 99103}, Ids(a.GetFeaturedProducts()).Distinct().ToArray())
        ' Newest P_DateCreated first, without the non-live 99103: April, February, January.
        Assert.Equal({99104, 99102, 99101}, Ids(a.GetNewestProducts(Lang)))
        ' Bought by the customers who bought 99101; paid orders only when Type is set.
        Assert.Equal({99102, 99104}, Ids(a.GetPeopleWhoBoughtThis(99101, Lang, 5, False)))
        ' 99101's buyers placed 99301, 99302 and 99303. CT-BS (99102) is in all three, CT-SC
        ' (99104) only in 99302, and CT-GH belongs to the non-live 99103. A limit of 1 keeps
        ' 99102, and paid orders alone (99301, 99303) give just 99102.
        Assert.Equal({99102}, Ids(a.GetPeopleWhoBoughtThis(99101, Lang, 1, False)))
        Assert.Equal({99102}, Ids(a.GetPeopleWhoBoughtThis(99101, Lang, 5, True)))
        ' From 2031 on only 99301 and 99302 count, paid or not: CT-BS 2+1 = 3 for 99102, CT-RS-S
        ' plus CT-RS-L 1+1 = 2 for 99101, CT-SC 1 for 99104; the non-live 99103 is left out.
        Assert.Equal({99102, 99101, 99104}, Ids(a.GetTopList(10, Lang, #1/1/2031#)))
        Assert.Equal({99102, 99101}, Ids(a.GetTopList(2, Lang, #1/1/2031#)))
    End Sub

    <Fact>
    Public Sub RelatedProductsAdapterReadsTheChildren()
        ' The raw related rows still include the non-live 99103, unlike GetRelatedProducts.
        Dim rp = New RelatedProductsTblAdptr()._GetRelatedProductsByParent(99101)
        Assert.Equal({99102, 99103}, rp.Select(Function(r) r.RP_ChildID).ToArray())
        Assert.Empty(New RelatedProductsTblAdptr()._GetRelatedProductsByParent(99102))
    End Sub

    <Fact>
    Public Sub CategoriesAdapterReadsTheTree()
        Dim a As New CategoriesTblAdptr()
        ' Every category is listed, even the non-live 99203 and the group-5 99202.
        Assert.Equal({99200, 99201, 99202, 99203}, Ids(a.GetData(Lang), "CAT_ID"))
        Dim one = a._GetByCategoryID(99200)
        Assert.Equal("CTX Kleidung", one.First(Function(r) r.LANG_ID = Lang2).CAT_Name)
        Assert.Equal("CTX Clothes", one.First(Function(r) r.LANG_ID = Lang).CAT_Name)

        ' Without a group filter the pages follow CH_OrderNo, and the non-live 99203 fills page 1.
        Assert.Equal({99202, 99201}, Ids(a._GetCategoriesPageByParentID(Lang, 99200, 0, 2), "CAT_ID"))
        Assert.Equal({99203}, Ids(a._GetCategoriesPageByParentID(Lang, 99200, 1, 2), "CAT_ID"))
        ' Group 0 leaves only 99201; group 5 adds 99202 in its order-number place before 99201,
        ' and 99203 stays out as it is not live.
        Assert.Equal({99201}, Ids(a.GetCategoriesPageByParentID(Lang, 99200, 0, 10, 0), "CAT_ID"))
        Assert.Equal({99202, 99201}, Ids(a.GetCategoriesPageByParentID(Lang, 99200, 0, 10, 5), "CAT_ID"))

        Dim n As Integer? = Nothing
        ' The count comes back through the ByRef Integer?; Lang2 names one category.
        a._GetTotalCategoriesByLanguageID(Lang2, n)
        Assert.Equal(1, n.Value)
        ' All three children of 99200 count, including the non-live one.
        a._GetTotalCategoriesByParent(Lang, 99200, n)
        Assert.Equal(3, n.Value)

        Assert.Equal({99201}, Ids(a._SearchByName("CTX Sh", Lang), "CAT_ID"))
        Assert.Empty(a._SearchByName("CTX None", Lang))

        Assert.Equal({99202, 99201, 99203}, Ids(a.GetCategoriesByParentID(Lang, 99200), "CAT_ID"))
        ' Contains rather than Equal, since other top-level categories can share parent 0.
        Assert.Contains(99200, Ids(a.GetCategoriesByParentID(Lang, 0), "CAT_ID"))
        Dim t As New kartrisCategoriesData.CategoriesDataTable()
        Assert.Equal(3, a.FillBy(t, Lang, 99200))
        Assert.Equal("CTX Shirts", a.GetByCategoryID(99201, Lang)(0).CAT_Name)
        Assert.Equal(1, a.FillByCategoryID(t, 99201, Lang))
        Assert.Equal({99200, 99201}, Ids(a.GetByProductID(99101, Lang), "CAT_ID"))
        Assert.Equal(2, a.FillByProductID(t, 99101, Lang))
    End Sub

End Class
