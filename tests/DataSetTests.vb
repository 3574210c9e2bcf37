Imports System.Reflection

''' <summary>Each typed DataSet takes rows through its typed Add…Row, gives them back typed, and
''' goes through XML unchanged.</summary>
Public Class DataSetTests

    ' Their construction needs names that the code hides (see README).
    Private Shared ReadOnly Hidden As String() = {"kartrisUserData", "kartrisAttributesData", "kartrisPromotionsData", "kartrisReviewsData", "kartrisTicketsData", "kartrisStatisticsData"}

    Public Shared Iterator Function DataSets() As IEnumerable(Of Object())
        For Each t In GetType(LanguagesBLL).Assembly.GetTypes()
            If t.IsSubclassOf(GetType(DataSet)) AndAlso Not Hidden.Contains(t.Name) Then Yield New Object() {t.Name}
        Next
    End Function

    ''' <summary>
    ''' Builds a value for parameter i of the given type. Strings and byte arrays carry i, and dates
    ''' change only in their seconds (i Mod 60). Every other type gets i + 1 through
    ''' Convert.ChangeType, so parameter 0 of type Int32 becomes 1, and a type that Convert cannot
    ''' reach throws here.
    ''' </summary>
    Private Shared Function Sample(t As Type, i As Integer) As Object
        If t Is GetType(String) Then Return "v" & i
        If t Is GetType(Date) Then Return New Date(2026, 1, 2, 3, 4, i Mod 60)
        If t Is GetType(Boolean) Then Return True
        If t Is GetType(Guid) Then Return Guid.NewGuid()
        If t Is GetType(Byte()) Then Return New Byte() {CByte(i)}
        Return Convert.ChangeType(i + 1, t)
    End Function

    <Theory, MemberData(NameOf(DataSets))>
    Public Sub RowsGoInTypedAndComeBackThroughXml(name As String)
        Dim dsType = GetType(LanguagesBLL).Assembly.GetType(name)
        Dim ds = CType(Activator.CreateInstance(dsType), DataSet)
        Assert.NotEmpty(ds.Tables)
        For Each table As DataTable In ds.Tables
            Dim tt = table.GetType()
            ' Picks the first public Add…Row method that returns a value and takes no DataRow
            ' parameter. That is the overload taking column values rather than a ready-made row.
            ' The result is Nothing when the table has no such method.
            Dim add = tt.GetMethods().FirstOrDefault(Function(m) m.Name.StartsWith("Add") AndAlso m.Name.EndsWith("Row") _
                AndAlso m.ReturnType IsNot GetType(Void) AndAlso m.GetParameters().All(Function(p) Not p.ParameterType.IsSubclassOf(GetType(DataRow))))
            Dim values As New Dictionary(Of String, Object)
            Dim row As DataRow
            If add IsNot Nothing Then
                Dim args = add.GetParameters().Select(Function(p, i) Sample(p.ParameterType, i)).ToArray()
                For i = 0 To args.Length - 1
                    Dim col = table.Columns(add.GetParameters()(i).Name)
                    ' A sample such as "v12" is cut to the column's MaxLength, so a length of 2
                    ' gives "v1" and the typed add does not reject it. A MaxLength of -1
                    ' (unlimited) skips the cut.
                    If TypeOf args(i) Is String AndAlso col IsNot Nothing AndAlso col.MaxLength > 0 Then args(i) = Left(CStr(args(i)), col.MaxLength)
                Next
                For i = 0 To args.Length - 1
                    ' Each value is recorded under its parameter name, which the check below uses
                    ' as both a property name and a column name.
                    values(add.GetParameters()(i).Name) = args(i)
                Next
                row = CType(add.Invoke(table, args), DataRow)
            Else
                ' Without a typed add, an empty row is still added so that every table has a row 0
                ' for the type check and the XML comparison.
                row = table.NewRow()
                table.Rows.Add(row)
            End If
            ' GetRowType is not public, so it is found with NonPublic reflection. The row that
            ' comes back must be of exactly that typed row class.
            Assert.Equal(tt.GetMethod("GetRowType", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(table, Nothing), row.GetType())
            For Each kv In values
                Dim prop = row.GetType().GetProperty(kv.Key)
                ' Auto-increment columns are skipped because the table assigns their value, not
                ' the argument. Parameters with no matching property or column are skipped as
                ' well.
                If prop IsNot Nothing AndAlso table.Columns(kv.Key) IsNot Nothing AndAlso Not table.Columns(kv.Key).AutoIncrement Then Assert.Equal(kv.Value, prop.GetValue(row))
            Next
        Next
        Dim xml As New IO.StringWriter()
        ' WriteSchema embeds the schema in the XML, so ReadXml can rebuild the tables and their
        ' values in a fresh instance of the same type.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy = CType(Activator.CreateInstance(dsType), DataSet)
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        For Each table As DataTable In ds.Tables
            Assert.Equal(table.Rows.Count, copy.Tables(table.TableName).Rows.Count)
            For Each col As DataColumn In table.Columns
                ' Only row 0 is compared, because each table holds the single row added above.
                Assert.Equal(table.Rows(0)(col.ColumnName), copy.Tables(table.TableName).Rows(0)(col.ColumnName))
            Next
        Next
    End Sub

End Class
