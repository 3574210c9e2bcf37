Imports kartrisLanguageDataTableAdapters

''' <summary>A page's or a control's texts through LanguageStringLoader; the language strings
''' and language elements adapters. Rows of a language (211) and names of the tests' own.</summary>
Public Class LanguageTests
    Implements IDisposable

    ''' <summary>
    ''' These constants are the language ID and culture used only by these tests. The constructor
    ''' inserts them, and Dispose deletes them by the same values.
    ''' </summary>
    Private Const Lang As Byte = 211
    Private Const Culture As String = "xx-LT"
    Private Const Page As String = "~/LanguageTests.aspx"
    Private Const Ctl As String = "LanguageTestsControl"
    Private Const Parent As Integer = 991001

    ''' <summary>
    ''' Dispose runs first so that rows left over by an interrupted run cannot collide with these
    ''' inserts, which use fixed IDs.
    ''' </summary>
    Public Sub New()
        Dispose()
        Db.Exec("INSERT INTO tblKartrisLanguages (LANG_ID, LANG_BackName, LANG_FrontName, LANG_LiveFront, LANG_LiveBack, LANG_Culture) VALUES (@p0, 'Test', 'Test', 1, 1, @p1)", Lang, Culture)
        ' Each string is tied to either a virtual path or a class name. Db.Exec turns Nothing into
        ' DBNull for the other column.
        Dim add = "INSERT INTO tblKartrisLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_VirtualPath, LS_ClassName, LS_LangID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
        Db.Exec(add, "f", "LTest_Title", "Hello", Page, Nothing, Lang)
        Db.Exec(add, "f", "LTest_Empty", "", Page, Nothing, Lang)
        Db.Exec(add, "b", "LTest_Save", "Save it", Nothing, Ctl, Lang)
        ' This row has the same name in language 1. It is the fallback that the culture tests and
        ' the update search read.
        Db.Exec(add, "f", "LTest_Title", "Fallback title", Page, Nothing, CByte(1))
        ' All elements are of type 2, field 1. Parent has texts in both Lang and language 1,
        ' Parent + 1 only in language 1, and Parent + 2 in neither; the elements test relies on
        ' this split.
        Dim el = "INSERT INTO tblKartrisLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Data) VALUES (@p0, 2, 1, @p1, @p2)"
        Db.Exec(el, Lang, Parent, "Hemd")
        Db.Exec(el, CByte(1), Parent, "Shirt")
        Db.Exec(el, CByte(1), Parent + 1, "Hat")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletion matches by name prefix and by these parent IDs, so only these tests' rows are
        ' removed. The language row goes last, after the rows that refer to it.
        Db.Exec("DELETE FROM tblKartrisLanguageStrings WHERE LS_Name LIKE 'LTest%'")
        Db.Exec("DELETE FROM tblKartrisLanguageElements WHERE LE_ParentID IN (@p0, @p1)", Parent, Parent + 1)
        Db.Exec("DELETE FROM tblKartrisLanguages WHERE LANG_ID = @p0", Lang)
    End Sub

    ''' <summary>
    ''' Names are sorted so that the assertions do not depend on query order. CStr would throw on a
    ''' DBNull in the chosen column.
    ''' </summary>
    Private Shared Function Names(t As DataTable, Optional column As String = "LS_Name") As String()
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(column))).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub LoaderGivesTextsByPathOrClassWithFallbacks()
        Dim byPath = LanguageStringLoader.LoadLanguageStrings(Page, Nothing, Culture, False, Nothing)
        ' Two entries come back: the two front strings of Page in this language. The language-1
        ' row with the same name does not add a third.
        Assert.Equal(2, byPath.Count)
        Assert.Equal("Hello", byPath("LTest_Title"))
        ' A stored empty value comes back as the marker "[*Empty*]" rather than an empty string.
        Assert.Equal("[*Empty*]", byPath("LTest_Empty"))
        ' The path wins over the class name.
        Assert.Equal(2, LanguageStringLoader.LoadLanguageStrings(Page, Ctl, Culture, False, Nothing).Count)
        Assert.Equal("Save it", LanguageStringLoader.LoadLanguageStrings(Nothing, Ctl, Culture, False, Nothing)("LTest_Save"))
        ' An unknown or missing culture falls back to language 1.
        Assert.Equal("Fallback title", LanguageStringLoader.LoadLanguageStrings(Page, Nothing, "zz-ZZ", False, Nothing)("LTest_Title"))
        Assert.Equal("Fallback title", LanguageStringLoader.LoadLanguageStrings(Page, Nothing, Nothing, False, Nothing)("LTest_Title"))
        ' Assert.Throws requires exactly System.Exception, not a subclass. So an empty path must
        ' raise the base type.
        Assert.Throws(Of Exception)(Function() LanguageStringLoader.LoadLanguageStrings("", Nothing, Culture, False, Nothing))
    End Sub

    <Fact>
    Public Sub FlushSavesTheTextThatTheNextLoadGives()
        ' The arguments are the value, the name, the language ID as text, and the class name. The
        ' next load must return the new value rather than an older copy.
        LanguageStringLoader.FlushLanguageStrings("Saved again", "LTest_Save", CStr(Lang), Ctl)
        Assert.Equal("Saved again", LanguageStringLoader.LoadLanguageStrings(Nothing, Ctl, Culture, False, Nothing)("LTest_Save"))
    End Sub

    <Fact>
    Public Sub LanguagesGiveTheIDOfACulture()
        Assert.Equal(CInt(Lang), LanguagesBLL.GetLanguageIDByCulture_s(Culture))
        ' ThrowsAny accepts any exception type for a culture that has no language row.
        Assert.ThrowsAny(Of Exception)(Function() LanguagesBLL.GetLanguageIDByCulture_s("zz-ZZ"))
    End Sub

    <Fact>
    Public Sub LanguageStringsAdapterFindsItsRows()
        Dim a As New LanguageStringsTblAdptr()
        Assert.Equal({"LTest_Empty", "LTest_Save", "LTest_Title"}, Names(a.GetDataByLanguageID(Lang)))
        Dim t As New kartrisLanguageData.LanguageStringsDataTable()
        ' FillByLanguageID returns the number of rows it filled, here the three strings stored in
        ' Lang.
        Assert.Equal(3, a.FillByLanguageID(t, Lang))

        Dim one = a._GetByID("f", Lang, "LTest_Title")
        Assert.Equal(1, one.Rows.Count)
        Assert.Equal("Hello", one.Rows(0)("LS_VALUE"))

        ' _Search matches part of the text. The last argument filters by front or back: "" matches
        ' both, "b" matches only back strings, so LTest_Save searched with "f" finds nothing.
        Assert.Equal({"LTest_Title"}, Names(a._Search("Name", "LTest_Ti", Lang, "")))
        Assert.Equal({"LTest_Save"}, Names(a._Search("Value", "Save i", Lang, "b")))
        Assert.Empty(a._Search("Name", "LTest_Save", Lang, "f").Rows)
        Assert.Empty(a._Search("Name", "NoSuchString", Lang, "").Rows)

        ' Language 1 is the default here: its string, with this language's text.
        Dim upd = a._SearchForUpdate("Name", "LTest", "f", 1, Lang)
        Assert.Equal({"LTest_Title"}, Names(upd))
        Assert.Equal("Hello", upd.Rows(0)("LS_VALUE"))
        Assert.Equal("Fallback title", upd.Rows(0)("LS_DefaultValue"))

        ' Lookups by class and by path return the name in PP_Name, not LS_Name, which is why Names
        ' is given the column.
        Assert.Equal({"LTest_Save"}, Names(a.GetDataByClassName(Lang, Ctl), "PP_Name"))
        ' t is reused across fills, but each Fill call returns only the rows it fetched on that
        ' call.
        Assert.Equal(1, a.FillByClassName(t, Lang, Ctl))
        Assert.Equal({"LTest_Empty", "LTest_Title"}, Names(a.GetDataByVirtualPath(Lang, Page), "PP_Name"))
        Assert.Equal(2, a.FillByVirtualPath(t, Lang, Page))
        Assert.Empty(a.GetDataByVirtualPath(Lang, "~/NoSuchPage.aspx").Rows)
    End Sub

    <Fact>
    Public Sub LanguageElementsAdapterFindsItsRows()
        Dim a As New LanguageElementsTblAdptr()
        ' Only rows with these tests' parent IDs are counted, because GetData returns every
        ' element in the database.
        Dim mine = Function(t As DataTable) t.Rows.Cast(Of DataRow)().Where(Function(r) CLng(r("LE_ParentID")) >= Parent AndAlso CLng(r("LE_ParentID")) <= Parent + 1).Count()
        Assert.Equal(3, mine(a.GetData()))
        ' Both languages' texts for Parent come back. Parent + 1 is left out by its parent ID.
        Assert.Equal({"Hemd", "Shirt"}, Names(a._GetByTypeAndParent(2, Parent), "LE_Data"))
        Assert.Equal({"Hemd"}, Names(a.GetDataByLanguageID(Lang), "LE_Data"))
        Assert.Equal("Hemd", a.GetElementValue_s(Lang, 2, 1, Parent))
        ' No text in this language: the one of language 1.
        Assert.Equal("Hat", a.GetElementValue_s(Lang, 2, 1, Parent + 1))
        ' When no language has a row, the result is Nothing rather than an exception.
        Assert.Null(a.GetElementValue_s(Lang, 2, 1, Parent + 2))
    End Sub

End Class
