' Holds two in-memory tables as a strongly typed ADO.NET DataSet: item statistics records (type
' code, parent and item IDs, date, IP text) and search statistics records (keyword, year, month,
' day, search count, date). Construction builds both tables and caches them in fields. BindTables
' and each table's InitVars re-resolve those cached table and column references whenever the
' underlying collections are rebuilt: after binary or XML deserialization, cloning, reading XML,
' or removal of a table. Typed row classes cast each column value and turn a failed cast, such as
' reading DBNull, into a StrongTypingException; paired IsXxxNull/SetXxxNull members handle nulls.
' Shared schema providers add the dataset schema to an XmlSchemaSet unless a matching schema is
' already there.
Option Strict Off
Option Explicit On

''' <summary>
''' Typed container for the two tables. Code outside should reach the tables through the Statistics
''' and SearchStatistics properties, which return the cached fields, rather than by indexing Tables
''' by name.
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisStatisticsData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class kartrisStatisticsData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the statistics table inside MyBase.Tables. It must be refreshed by
    ''' BindTables whenever that collection is rebuilt, or it would point at a table no longer in
    ''' the dataset.
    ''' </summary>
    Private tableStatistics As StatisticsDataTable

    ''' <summary>
    ''' Cached reference to the search statistics table, kept in step with MyBase.Tables by
    ''' BindTables in the same way as tableStatistics.
    ''' </summary>
    Private tableSearchStatistics As SearchStatisticsDataTable

    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass sets the same value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds a fresh dataset with both empty tables, then hooks SchemaChanged so later table or
    ''' relation removals rebind the cached fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit/EndInit bracket InitClass so the tables and settings are applied as one
        ' initialization rather than change by change.
        Me.BeginInit()
        Me.InitClass()
        ' Handlers are attached after InitClass, so adding the two initial tables does not raise
        ' SchemaChanged. That event only matters for removals anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It passes False to the base so that this constructor, not the
    ''' base, rebuilds the schema. It then takes one of two paths depending on whether the payload
    ''' is binary or XML-based.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        ' In the binary case the base has already restored the tables as typed instances, whose
        ' own serialization constructors ran InitVars. BindTables(False) therefore only caches the
        ' table references and skips a second column lookup.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.BindTables(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read from the serialization info under a looked-up key. Both branches
        ' below parse it before any row data is loaded.
        Dim strSchema As String = CType(info.GetValue(StringResolver.Lookup(-1389352888), GetType(String)), String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Its tables are then
        ' re-created here as typed tables, so rows come back as StatisticsRow and
        ' SearchStatisticsRow objects.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is added only if the parsed schema contains it. A payload missing one table
            ' leaves that cached field Nothing after BindTables.
            If (Not (ds.Tables(StringResolver.Lookup(-1389280809))) Is Nothing) Then
                MyBase.Tables.Add(New StatisticsDataTable(ds.Tables(StringResolver.Lookup(-1389280809))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389277616))) Is Nothing) Then
                MyBase.Tables.Add(New SearchStatisticsDataTable(ds.Tables(StringResolver.Lookup(-1389277616))))
            End If
            ' Dataset-level settings are copied from the parsed schema before the merge, so the
            ' merged tables take the serialized name, namespace, locale, case rule and constraint
            ' setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables were created by the Friend constructor without columns.
            ' MissingSchemaAction.Add lets the merge bring the columns in from ds; passing False
            ' means incoming values are not blocked by preserveChanges.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the merge because only then do the columns exist for InitVars to find.
            ' Calling it earlier would leave every column field Nothing.
            Me.BindTables()
        Else
            ' In ExcludeSchema mode the schema text is read straight into this instance. The
            ' cached fields are not rebound here and keep pointing at the tables InitClass
            ' created.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data only after the schema is in place, so each value lands in an existing
        ' typed column.
        Me.GetSerializationData(info, context)
        ' Rebinding on removal is hooked last, after all of the construction-time table changes
        ' are done.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a lookup by name, so it reflects the last BindTables or
    ''' InitClass and is Nothing if the table was removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Statistics() As StatisticsDataTable
        Get
            Return Me.tableStatistics
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SearchStatistics() As SearchStatisticsDataTable
        Get
            Return Me.tableSearchStatistics
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is stored locally. Clone copies it to the new instance explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base collection only to hide it from designer serialization. It returns the same
    ''' collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Called by the base when it needs to set up a derived instance. It repeats the constructor's
    ''' initialization without attaching the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base clone copies the schema into new table objects, so the clone's cached fields must
    ''' be rebound or they would still point at this dataset's tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisStatisticsData = CType(MyBase.Clone, kartrisStatisticsData)
        ' BindTables(True) also runs InitVars, so the cloned tables' column fields refer to their
        ' own columns.
        cln.BindTables()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designers from persisting the Tables collection, since InitClass
    ''' already re-creates it in code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to relations. This dataset defines none.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads this dataset from XML. If the XML carries an inline schema, the tables are rebuilt as
    ''' typed tables, following the same steps as the deserialization constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and data first, so the typed tables added below do
            ' not collide by name with the ones from InitClass.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and data, is read into a plain DataSet first. Its contents are
            ' then merged into typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables(StringResolver.Lookup(-1389280809))) Is Nothing) Then
                MyBase.Tables.Add(New StatisticsDataTable(ds.Tables(StringResolver.Lookup(-1389280809))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389277616))) Is Nothing) Then
                MyBase.Tables.Add(New SearchStatisticsDataTable(ds.Tables(StringResolver.Lookup(-1389277616))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTables()
        Else
            ' Without an inline schema, the XML is read against the existing typed tables.
            ' BindTables then refreshes the cached fields and column references.
            Me.ReadXml(reader)
            Me.BindTables()
        End If
    End Sub

    ''' <summary>
    ''' Produces the dataset's XSD as an XmlSchema object by writing it to memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Rewinding to 0 is required, otherwise
        ' XmlSchema.Read would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Default rebinding that also refreshes each table's column fields through InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub BindTables()
        Me.BindTables(True)
    End Sub

    ''' <summary>
    ''' Re-fetches both typed tables from MyBase.Tables by name. When initTable is True, it also
    ''' re-resolves their column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub BindTables(ByVal initTable As Boolean)
        ' The lookup key matches the one StatisticsDataTable uses for its TableName. If no table
        ' of that name exists, the field becomes Nothing.
        Me.tableStatistics = CType(MyBase.Tables(StringResolver.Lookup(-1389280809)), StatisticsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableStatistics) Is Nothing) Then
                ' The Nothing check matters after a table removal: the field is Nothing then, and
                ' calling InitVars on it would throw.
                Me.tableStatistics.InitVars()
            End If
        End If
        Me.tableSearchStatistics = CType(MyBase.Tables(StringResolver.Lookup(-1389277616)), SearchStatisticsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSearchStatistics) Is Nothing) Then
                Me.tableSearchStatistics.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset identity and adds both tables in a fixed order. Each table's constructor
    ''' has already built its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = StringResolver.Lookup(-1389278479)
        Me.Prefix = String.Empty
        Me.Namespace = StringResolver.Lookup(-1389278507)
        ' Constraints are off, so bulk loads and merges are not stopped by constraint checks while
        ' rows are being filled.
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStatistics = New StatisticsDataTable()
        MyBase.Tables.Add(Me.tableStatistics)
        Me.tableSearchStatistics = New SearchStatisticsDataTable()
        MyBase.Tables.Add(Me.tableSearchStatistics)
    End Sub

    ''' <summary>
    ''' Keeps designers from persisting the Statistics property, which InitClass rebuilds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeStatistics() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Keeps designers from persisting the SearchStatistics property, as with Statistics.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSearchStatistics() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Shared handler for both the Tables and Relations collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind. A removed table's field then becomes Nothing instead of still
        ' pointing at the detached table. Adds and refreshes are ignored here.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.BindTables()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' of one wildcard element, and puts the full dataset schema into xs unless a matching one is
    ''' already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text; its data is never used.
        Dim ds As kartrisStatisticsData = New kartrisStatisticsData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type allows one element from the dataset's namespace. The detailed
        ' structure lives in dsSchema, which is added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The same schema is produced for every call, so the check below keeps repeated calls from
        ' adding copies to one schema set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs holds no schema for this target namespace, the comparison is skipped and dsSchema
        ' is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Both candidate schemas are written to memory as bytes, and the comparison below
                ' runs on those bytes rather than on object identity.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so bytes from a previous,
                    ' longer schema cannot remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte length are passed over without reading. For
                    ' example, 100 bytes against 120 bytes skips straight to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Reads one byte from each stream in step and stops at the first pair that
                        ' differs or at the end of s1. With equal 100-byte streams that first
                        ' differ at index 9, both positions stop at 10.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching s1's end counts as a match and returns without adding dsSchema.
                        ' In the trace above, position 10 is not 100, so the loop moves to the
                        ' next candidate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both memory streams whether the method returns early or
                ' falls through.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no matching schema was found, so the dataset schema is added to the set.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature of the four typed row events on StatisticsDataTable. Handlers receive the row
    ''' already cast to StatisticsRow.
    ''' </summary>
    Public Delegate Sub StatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As StatisticsRowChangeEvent)

    ''' <summary>
    ''' Signature of the four typed row events on SearchStatisticsDataTable.
    ''' </summary>
    Public Delegate Sub SearchStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As SearchStatisticsRowChangeEvent)

    ''' <summary>
    ''' Typed table of search statistics. Its columns are built in a fixed order that
    ''' AddSearchStatisticsRow's value array relies on: ID, keyword, year, month, day, searches,
    ''' date.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SearchStatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SearchStatisticsRow)

        ''' <summary>
        ''' Column fields are set by InitClass when the table is built, and re-resolved by InitVars
        ''' whenever the columns come from elsewhere, such as a merge, clone or deserialization.
        ''' </summary>
        Private columnSS_ID As Global.System.Data.DataColumn

        Private columnSS_Keyword As Global.System.Data.DataColumn

        Private columnSS_Year As Global.System.Data.DataColumn

        Private columnSS_Month As Global.System.Data.DataColumn

        Private columnSS_Day As Global.System.Data.DataColumn

        Private columnSS_Searches As Global.System.Data.DataColumn

        Private columnSS_Date As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a standalone table with all seven columns. The name is set before InitClass so it
        ''' is in place when the table joins the dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = StringResolver.Lookup(-1389277616)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an untyped table and creates no columns. The
        ''' columns come later from Merge, followed by BindTables/InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its dataset's value, so the typed table keeps inheriting otherwise. The
            ' source must belong to a DataSet, or table.DataSet is Nothing and these comparisons
            ' throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity carries over so the new table reserves the same initial row space as
            ' the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base restores columns and rows from serialized data. InitVars then binds the column
        ''' fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this, every typed row property would look up a Nothing column field.
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_KeywordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Keyword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Month
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Day
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_SearchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Searches
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SS_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS_Date
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, exposed directly on the typed table and hidden from property
        ''' browsers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at a zero-based position, cast to the typed row. An index outside 0 to
        ''' Count-1 fails in the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SearchStatisticsRow
            Get
                Return CType(Me.Rows(index), SearchStatisticsRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRowXxx overrides below
        ''' after the base events.
        ''' </summary>
        Public Event SearchStatisticsRowChanging As SearchStatisticsRowChangeEventHandler

        Public Event SearchStatisticsRowChanged As SearchStatisticsRowChangeEventHandler

        Public Event SearchStatisticsRowDeleting As SearchStatisticsRowChangeEventHandler

        Public Event SearchStatisticsRowDeleted As SearchStatisticsRowChangeEventHandler

        ''' <summary>
        ''' Adds an already created row, which must come from NewSearchStatisticsRow on this table
        ''' for the add to succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSearchStatisticsRow(ByVal row As SearchStatisticsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call, returning the row so the caller can read the
        ''' ID assigned to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSearchStatisticsRow(ByVal SS_Keyword As String, ByVal SS_Year As Short, ByVal SS_Month As Byte, ByVal SS_Day As Byte, ByVal SS_Searches As Short, ByVal SS_Date As Date) As SearchStatisticsRow
            Dim rowSearchStatisticsRow As SearchStatisticsRow = CType(Me.NewRow, SearchStatisticsRow)
            ' Nothing in the first slot leaves SS_ID to the auto-increment. The remaining values
            ' follow the column order from InitClass, so reordering columns there breaks this
            ' array.
            Dim columnValuesArray() As Object = New Object() {Nothing, SS_Keyword, SS_Year, SS_Month, SS_Day, SS_Searches, SS_Date}
            rowSearchStatisticsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSearchStatisticsRow)
            Return rowSearchStatisticsRow
        End Function

        ''' <summary>
        ''' The base clone creates the copy through CreateInstance. InitVars then points the copy's
        ''' column fields at its own columns rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SearchStatisticsDataTable = CType(MyBase.Clone, SearchStatisticsDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Ensures that base operations creating a new instance of this table, such as Clone, get a
        ''' SearchStatisticsDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SearchStatisticsDataTable()
        End Function

        ''' <summary>
        ''' Re-resolves every column field by name from the current Columns collection. A missing
        ''' column leaves its field Nothing, and the matching row property then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnSS_ID = MyBase.Columns(StringResolver.Lookup(-1389277509))
            Me.columnSS_Keyword = MyBase.Columns(StringResolver.Lookup(-1389277521))
            Me.columnSS_Year = MyBase.Columns(StringResolver.Lookup(-1389277540))
            Me.columnSS_Month = MyBase.Columns(StringResolver.Lookup(-1389277554))
            Me.columnSS_Day = MyBase.Columns(StringResolver.Lookup(-1389277567))
            Me.columnSS_Searches = MyBase.Columns(StringResolver.Lookup(-1389277454))
            Me.columnSS_Date = MyBase.Columns(StringResolver.Lookup(-1389277472))
        End Sub

        ''' <summary>
        ''' Creates the seven columns as element-mapped, typed columns and then applies the ID and
        ''' keyword rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnSS_ID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277509), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_ID)
            Me.columnSS_Keyword = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277521), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Keyword)
            Me.columnSS_Year = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277540), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Year)
            Me.columnSS_Month = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277554), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Month)
            Me.columnSS_Day = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277567), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Day)
            Me.columnSS_Searches = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277454), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Searches)
            Me.columnSS_Date = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277472), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_Date)
            ' The ID is generated locally. With seed -1 and step -1, the first added row gets -1,
            ' the next -2, and so on, so locally generated IDs stay negative.
            Me.columnSS_ID.AutoIncrement = True
            Me.columnSS_ID.AutoIncrementSeed = -1
            Me.columnSS_ID.AutoIncrementStep = -1
            ' Read-only, so callers are not expected to supply SS_ID; the auto-increment fills it.
            Me.columnSS_ID.ReadOnly = True
            ' Keyword strings are limited to 150 characters, and the column refuses longer values
            ' when they are assigned.
            Me.columnSS_Keyword.MaxLength = 150
        End Sub

        ''' <summary>
        ''' Creates a detached typed row with this table's schema. It still has to be added with
        ''' AddSearchStatisticsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSearchStatisticsRow() As SearchStatisticsRow
            Return CType(Me.NewRow, SearchStatisticsRow)
        End Function

        ''' <summary>
        ''' Makes every row the table creates a SearchStatisticsRow, which is what the casts in Item
        ''' and the event overrides depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SearchStatisticsRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class this table uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SearchStatisticsRow)
        End Function

        ''' <summary>
        ''' The base event is raised first, then the typed event carrying the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SearchStatisticsRowChanged(Me, New SearchStatisticsRowChangeEvent(CType(e.Row, SearchStatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SearchStatisticsRowChanging(Me, New SearchStatisticsRowChangeEvent(CType(e.Row, SearchStatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SearchStatisticsRowDeleted(Me, New SearchStatisticsRowChangeEvent(CType(e.Row, SearchStatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SearchStatisticsRowDeleting(Me, New SearchStatisticsRowChangeEvent(CType(e.Row, SearchStatisticsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright, rather than marking it deleted for a later
        ''' update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSearchStatisticsRow(ByVal row As SearchStatisticsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for this table alone. It describes a sequence of optional lax wildcard
        ''' elements followed by one required wildcard, plus two attributes with fixed values, and
        ''' adds the dataset schema to xs if missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset supplies the namespace for the fixed attribute and the schema to
            ' register.
            Dim ds As kartrisStatisticsData = New kartrisStatisticsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringResolver.Lookup(-1389351528)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the first wildcard repeat any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a matching declaration is known
            ' and accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringResolver.Lookup(-1389351437)
            ' The second wildcard must appear exactly once, since MaxOccurs stays at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringResolver.Lookup(-1389351485)
            ' The first attribute is fixed to the dataset's namespace, tying this table type to
            ' its dataset schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringResolver.Lookup(-1389352397)
            ' The second attribute's fixed value uses a different lookup key from the one in
            ' StatisticsDataTable, so the two table types carry different values here.
            attribute2.FixedValue = StringResolver.Lookup(-1389277486)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The rest repeats the dataset-level check: compare byte for byte against schemas
            ' already in xs under the same target namespace, and add dsSchema only if none
            ' matches.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is compared first, and bytes are read only when the lengths are
                        ' equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No matching schema was found, so dsSchema is registered in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    ''' Event data for the search statistics events: the affected typed row and the DataRowAction
    ''' reported by the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchStatisticsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SearchStatisticsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SearchStatisticsRow, ByVal action As Global.System.Data.DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SearchStatisticsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed row for the search statistics table. Each property casts the stored value and wraps a
    ''' failed cast in a StrongTypingException.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchStatisticsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached so that each property can reach its column objects directly.
        ''' </summary>
        Private tableSearchStatistics As SearchStatisticsDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder, so the cast of Me.Table to
        ''' the typed table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchStatistics = CType(Me.Table, SearchStatisticsDataTable)
        End Sub

        ''' <summary>
        ''' Reading a row whose SS_ID is DBNull makes the cast throw InvalidCastException, which is
        ''' rethrown as StrongTypingException. Check IsSS_IDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_ID() As Long
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_IDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389278072), e)
                End Try
            End Get
            Set(ByVal value As Long)
                ' Writes through the row indexer, so column rules such as read-only apply on
                ' assignment.
                Me(Me.tableSearchStatistics.SS_IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull keyword makes the getter throw. IsSS_KeywordNull returns True in that case, and
        ''' SetSS_KeywordNull stores it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Keyword() As String
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_KeywordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277890), e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Values longer than the column's 150-character limit are rejected here.
                Me(Me.tableSearchStatistics.SS_KeywordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Year is held as Short, so values must fit from -32768 to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Year() As Short
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_YearColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277839), e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableSearchStatistics.SS_YearColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Month is held as Byte, so values from 0 to 255 fit. The column itself enforces no
        ''' calendar range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Month() As Byte
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_MonthColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277787), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableSearchStatistics.SS_MonthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Day is a Byte as well, with no check here against the month's length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Day() As Byte
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_DayColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277738), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableSearchStatistics.SS_DayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Search count is a Short, so a total above 32767 cannot be stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Searches() As Short
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_SearchesColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389278707), e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableSearchStatistics.SS_SearchesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull date makes the getter throw, like the other properties. Use IsSS_DateNull
        ''' before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SS_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableSearchStatistics.SS_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389278531), e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSearchStatistics.SS_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull without a cast, so it never throws the StrongTypingException the getter
        ''' would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_IDNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_IDColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the SS_ID getter throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_IDNull()
            Me(Me.tableSearchStatistics.SS_IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking this before reading SS_Keyword avoids the exception on null keywords.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_KeywordNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_KeywordColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_KeywordNull()
            Me(Me.tableSearchStatistics.SS_KeywordColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_YearNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_YearColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_YearNull()
            Me(Me.tableSearchStatistics.SS_YearColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_MonthNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_MonthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_MonthNull()
            Me(Me.tableSearchStatistics.SS_MonthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_DayNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_DayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_DayNull()
            Me(Me.tableSearchStatistics.SS_DayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_SearchesNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_SearchesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_SearchesNull()
            Me(Me.tableSearchStatistics.SS_SearchesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSS_DateNull() As Boolean
            Return Me.IsNull(Me.tableSearchStatistics.SS_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSS_DateNull()
            Me(Me.tableSearchStatistics.SS_DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed table of item statistics. Its columns are built in the order AddStatisticsRow expects:
    ''' ID, type code, parent ID, item ID, date, IP.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class StatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatisticsRow)

        ''' <summary>
        ''' As in the search table, InitClass sets the column fields and InitVars re-resolves them
        ''' after a merge, clone or deserialization.
        ''' </summary>
        Private columnST_ID As Global.System.Data.DataColumn

        Private columnST_Type As Global.System.Data.DataColumn

        Private columnST_ItemParentID As Global.System.Data.DataColumn

        Private columnST_ItemID As Global.System.Data.DataColumn

        Private columnST_Date As Global.System.Data.DataColumn

        Private columnST_IP As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a standalone table with all six columns, named with the key BindTables uses to
        ''' find it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = StringResolver.Lookup(-1389280809)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only. The columns arrive later by merge, and InitVars binds
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Settings are copied only where the source table differs from its dataset; a source
            ' with no DataSet makes these comparisons throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base restores the serialized table, and InitVars binds the column fields to the
        ''' restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_ItemParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_ItemParentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_ItemID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ST_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_IP
            End Get
        End Property

        ''' <summary>
        ''' Row count exposed on the typed table and hidden from property browsers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the typed row at a zero-based index. The cast relies on NewRowFromBuilder
        ''' creating every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatisticsRow
            Get
                Return CType(Me.Rows(index), StatisticsRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events raised after the matching base events in the overrides below.
        ''' </summary>
        Public Event StatisticsRowChanging As StatisticsRowChangeEventHandler

        Public Event StatisticsRowChanged As StatisticsRowChangeEventHandler

        Public Event StatisticsRowDeleting As StatisticsRowChangeEventHandler

        Public Event StatisticsRowDeleted As StatisticsRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewStatisticsRow on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddStatisticsRow(ByVal row As StatisticsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row, returning it so the caller can read the auto-assigned
        ''' ST_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddStatisticsRow(ByVal ST_Type As String, ByVal ST_ItemParentID As Long, ByVal ST_ItemID As Long, ByVal ST_Date As Date, ByVal ST_IP As String) As StatisticsRow
            Dim rowStatisticsRow As StatisticsRow = CType(Me.NewRow, StatisticsRow)
            ' Nothing in the first slot leaves ST_ID to the auto-increment. The other five values
            ' must stay in the column order from InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, ST_Type, ST_ItemParentID, ST_ItemID, ST_Date, ST_IP}
            rowStatisticsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatisticsRow)
            Return rowStatisticsRow
        End Function

        ''' <summary>
        ''' Rebinds the copy's column fields after the base clone, so they refer to the copy's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatisticsDataTable = CType(MyBase.Clone, StatisticsDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes base-created instances of this table, such as clones, typed StatisticsDataTable
        ''' objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatisticsDataTable()
        End Function

        ''' <summary>
        ''' Re-resolves the six column fields by name. A missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnST_ID = MyBase.Columns(StringResolver.Lookup(-1389280828))
            Me.columnST_Type = MyBase.Columns(StringResolver.Lookup(-1389277640))
            Me.columnST_ItemParentID = MyBase.Columns(StringResolver.Lookup(-1389277654))
            Me.columnST_ItemID = MyBase.Columns(StringResolver.Lookup(-1389277676))
            Me.columnST_Date = MyBase.Columns(StringResolver.Lookup(-1389277692))
            Me.columnST_IP = MyBase.Columns(StringResolver.Lookup(-1389277578))
        End Sub

        ''' <summary>
        ''' Creates the six element-mapped columns and then applies the ID rules and string length
        ''' limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnST_ID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389280828), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ID)
            Me.columnST_Type = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277640), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_Type)
            Me.columnST_ItemParentID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277654), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ItemParentID)
            Me.columnST_ItemID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277676), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_ItemID)
            Me.columnST_Date = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277692), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_Date)
            Me.columnST_IP = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389277578), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_IP)
            ' The ID is locally generated and counts down from -1: the first row added gets -1,
            ' the second -2.
            Me.columnST_ID.AutoIncrement = True
            Me.columnST_ID.AutoIncrementSeed = -1
            Me.columnST_ID.AutoIncrementStep = -1
            ' Read-only, so the ID is left to the auto-increment rather than set by callers.
            Me.columnST_ID.ReadOnly = True
            ' The type column holds at most one character, so a two-character value such as "AB"
            ' is rejected when assigned.
            Me.columnST_Type.MaxLength = 1
            ' The IP text column accepts up to 50 characters.
            Me.columnST_IP.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that must be added with AddStatisticsRow to become part of
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewStatisticsRow() As StatisticsRow
            Return CType(Me.NewRow, StatisticsRow)
        End Function

        ''' <summary>
        ''' Ensures every row this table creates is a StatisticsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatisticsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatisticsRow)
        End Function

        ''' <summary>
        ''' The base handlers run before the typed StatisticsRowChanged event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StatisticsRowChanged(Me, New StatisticsRowChangeEvent(CType(e.Row, StatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StatisticsRowChanging(Me, New StatisticsRowChangeEvent(CType(e.Row, StatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StatisticsRowDeleted(Me, New StatisticsRowChangeEvent(CType(e.Row, StatisticsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StatisticsRowDeleting(Me, New StatisticsRowChangeEvent(CType(e.Row, StatisticsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of the collection directly instead of marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveStatisticsRow(ByVal row As StatisticsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for this table, built the same way as
        ''' SearchStatisticsDataTable.GetTypedTableSchema: wildcards, two fixed attributes, and a
        ''' byte comparison before adding the dataset schema to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisStatisticsData = New kartrisStatisticsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringResolver.Lookup(-1389351528)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringResolver.Lookup(-1389351485)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringResolver.Lookup(-1389352397)
            ' This fixed value's lookup key differs from the search table's, which is the one
            ' difference between the two providers.
            attribute2.FixedValue = StringResolver.Lookup(-1389277590)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema for the namespace is in xs, the comparison is skipped and dsSchema is
            ' added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Adds the dataset schema when no candidate with the same bytes was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    ''' Typed row for the item statistics table. Getters cast column values and turn cast failures,
    ''' such as reading DBNull, into StrongTypingException.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatisticsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, used to reach the column objects.
        ''' </summary>
        Private tableStatistics As StatisticsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatistics = CType(Me.Table, StatisticsDataTable)
        End Sub

        ''' <summary>
        ''' The getter throws StrongTypingException for a null ID. IsST_IDNull is the check that
        ''' does not throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_ID() As Long
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_IDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277390), e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableStatistics.ST_IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A single-character code. Reading it when null throws, so check IsST_TypeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277330), e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Strings longer than one character are rejected by the column on assignment.
                Me(Me.tableStatistics.ST_TypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Parent item ID stored as Long. A null value makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_ItemParentID() As Long
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_ItemParentIDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277272), e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableStatistics.ST_ItemParentIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Item ID stored as Long, with the same null behavior as the parent ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_ItemID() As Long
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_ItemIDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389277222), e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableStatistics.ST_ItemIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date of the record. Reading a null date throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389278190), e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableStatistics.ST_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IP text of up to 50 characters. Reading a null value throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_IP() As String
            Get
                Try
                    Return CType(Me(Me.tableStatistics.ST_IPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389278132), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableStatistics.ST_IPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks ST_ID for DBNull without casting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_IDNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_IDColumn)
        End Function

        ''' <summary>
        ''' Clears ST_ID to DBNull, after which its getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_IDNull()
            Me(Me.tableStatistics.ST_IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for reading ST_Type on rows where it may be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_TypeNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_TypeNull()
            Me(Me.tableStatistics.ST_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_ItemParentIDNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_ItemParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_ItemParentIDNull()
            Me(Me.tableStatistics.ST_ItemParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_ItemIDNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_ItemIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_ItemIDNull()
            Me(Me.tableStatistics.ST_ItemIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_DateNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_DateNull()
            Me(Me.tableStatistics.ST_DateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for reading ST_IP on rows where it may be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_IPNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ST_IPColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the IP column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_IPNull()
            Me(Me.tableStatistics.ST_IPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the item statistics events: the typed row and the DataRowAction from the base
    ''' event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatisticsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StatisticsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As StatisticsRow, ByVal action As Global.System.Data.DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As StatisticsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
