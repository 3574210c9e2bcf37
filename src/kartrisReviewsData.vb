' Holds review records in memory as a strongly typed ADO.NET DataSet with exactly one table, plus
' a typed row class and a row-change event class. The outer DataSet builds the table in InitClass
' and keeps a field pointing at it. After clone, deserialization, XML read or a removal from its
' collections, RebindTables looks that table up again by name, and BindColumns does the same for
' each cached column field, so the fields track the live schema. Typed rows read and write cells
' through the column fields on their owning table. Every table and column name comes from
' StringResolver.Lookup, so code that creates a column and code that looks it up must use the same
' key.
Option Explicit On
Option Strict On


''' <summary>
''' The XmlSchemaProvider attribute makes XmlSerializer call the shared GetTypedDataSetSchema method
''' below for the schema of this type, instead of reflecting over its public members.
''' </summary>
<Global.System.Serializable(), _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Xml.Serialization.XmlRoot("kartrisReviewsData"), _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerCategory("code"), _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet")> _
Public Class kartrisReviewsData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it at construction and
    ''' RebindTables refreshes it from Tables by name. It is Nothing when that table has been
    ''' removed or when a loaded schema did not contain it.
    ''' </summary>
    Private tableReviews As ReviewsDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so serialized payloads carry their schema with the data. The value
    ''' lives in this private field, which is why Clone copies it across explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket InitClass so the table and all its columns are added as
        ' one initialization step.
        Me.BeginInit()
        Me.InitClass()
        ' Handlers are attached only after InitClass has added the table, so building the initial
        ' schema never reaches SchemaChanged. Later removals from either the table or the relation
        ' collection do.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        ' In binary form the base constructor has already restored the tables, so only the cached
        ' field is re-pointed. False skips BindColumns because the table's own serialization
        ' constructor binds its columns.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.RebindTables(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
        Else
            ' In the XML-based form the schema travels as a string entry in info, stored under a
            ' key looked up through StringResolver.
            Dim strSchema As String = CType(info.GetValue(StringResolver.Lookup(-1389352888), GetType(String)), String)
            ' With an inline schema, the schema is first parsed into a scratch DataSet. The
            ' reviews table there is wrapped in a ReviewsDataTable whose constructor copies only
            ' table-level settings, and Merge then adds the columns and any other tables.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' A typed table is added only when the schema has a table under the expected name.
                ' Otherwise Merge brings in whatever tables exist, and the cast in RebindTables
                ' meets a plain DataTable or nothing at all.
                If (Not (ds.Tables(StringResolver.Lookup(-1389325836))) Is Nothing) Then
                    MyBase.Tables.Add(New ReviewsDataTable(ds.Tables(StringResolver.Lookup(-1389325836))))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets Merge create the scratch table's columns inside the
                ' still-empty typed table. False for preserveChanges lets incoming values win.
                Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
                ' Columns now exist, so this overload with initTable True binds the column fields
                ' to them.
                Me.RebindTables()
            Else
                ' Without an inline schema, the schema text is read straight into this instance.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema steps above, so it has columns to land in.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Reviews() As ReviewsDataTable
        Get
            ' Returns the cached field rather than a fresh lookup, so the result is only as
            ' current as the last InitClass or RebindTables call.
            Return Me.tableReviews
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.ComponentModel.Browsable(True), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisReviewsData = CType(MyBase.Clone(), kartrisReviewsData)
        cln.RebindTables()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables and settings, so the typed table is rebuilt from the
            ' incoming document rather than merged into old contents.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(StringResolver.Lookup(-1389325836))) Is Nothing) Then
                MyBase.Tables.Add(New ReviewsDataTable(ds.Tables(StringResolver.Lookup(-1389325836))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the deserialization constructor, Merge fills in the columns of the bare typed
            ' table and brings the rows across from the scratch DataSet.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.RebindTables()
        Else
            ' Without an inline schema, data is read against the schema already present, and the
            ' cached fields are refreshed afterwards.
            Me.ReadXml(reader)
            Me.RebindTables()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Friend Overloads Sub RebindTables()
        Me.RebindTables(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Friend Overloads Sub RebindTables(ByVal initTable As Boolean)
        ' The lookup is by name, so it picks up whatever table currently has that name. If a plain
        ' DataTable holds the name, CType raises InvalidCastException; if no table does, the field
        ' becomes Nothing.
        Me.tableReviews = CType(MyBase.Tables(StringResolver.Lookup(-1389325836)), ReviewsDataTable)
        ' Column binding is skipped when the caller passes False or when no typed table was found.
        If initTable AndAlso Me.tableReviews IsNot Nothing Then
            Me.tableReviews.BindColumns()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitClass()
        Me.DataSetName = StringResolver.Lookup(-1389257571)
        Me.Prefix = String.Empty
        Me.Namespace = StringResolver.Lookup(-1389257598)
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's own constructor runs its InitClass, so its column fields are already
        ' populated before it joins Tables.
        Me.tableReviews = New ReviewsDataTable()
        MyBase.Tables.Add(Me.tableReviews)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function ShouldSerializeReviews() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.RebindTables()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain its namespace and its serialized schema.
        Dim ds As kartrisReviewsData = New kartrisReviewsData()
        Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim anyElement As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The returned type accepts any element from the DataSet's namespace; the detailed
        ' structure lives in the full schema added to xs.
        anyElement.Namespace = ds.Namespace
        sequence.Items.Add(anyElement)
        complexType.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
        ' If xs already holds schemas for this target namespace, each one is serialized and
        ' compared byte by byte with this schema, and an identical one means nothing is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                Do While schemas.MoveNext()
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each candidate is written, so bytes left over from a
                    ' longer earlier schema are never compared.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths must agree before any bytes are read. Example: two 1200-byte schemas
                    ' that first differ at index 499 leave the loop with s1.Position at 500, which
                    ' is not 1200, so there is no match. An identical pair runs until Position
                    ' equals 1200 and returns.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte()))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return complexType
                        End If
                    End If
                Loop
            Finally
                ' Runs on the early return as well as on an exception, so both memory streams are
                ' closed either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or none matched, so this schema is added
        ' alongside any others already in that namespace.
        xs.Add(dsSchema)
        Return complexType
    End Function

    ''' <summary>
    ''' Signature shared by all four typed row events on the table.
    ''' </summary>
    Public Delegate Sub ReviewsRowChangeEventHandler(ByVal sender As Object, ByVal e As ReviewsRowChangeEvent)

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ReviewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReviewsRow)

        ''' <summary>
        ''' The column fields below are caches. Code that replaces or renames columns must call
        ''' BindColumns, or these fields go on pointing at the old DataColumn objects.
        ''' </summary>
        Private columnREV_ID As Global.System.Data.DataColumn

        Private columnREV_ProductID As Global.System.Data.DataColumn

        Private columnREV_LanguageID As Global.System.Data.DataColumn

        Private columnREV_CustomerID As Global.System.Data.DataColumn

        Private columnREV_Title As Global.System.Data.DataColumn

        Private columnREV_Text As Global.System.Data.DataColumn

        Private columnREV_Rating As Global.System.Data.DataColumn

        Private columnREV_Name As Global.System.Data.DataColumn

        Private columnREV_Email As Global.System.Data.DataColumn

        Private columnREV_Location As Global.System.Data.DataColumn

        Private columnREV_DateCreated As Global.System.Data.DataColumn

        Private columnREV_DateLastUpdated As Global.System.Data.DataColumn

        Private columnREV_Live As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass so the columns are created inside an already-named
            ' table.
            Me.TableName = StringResolver.Lookup(-1389325836)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet; otherwise this table keeps inheriting them from whichever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows, and BindColumns then points the
            ' cached fields at them.
            MyBase.New(info, context)
            Me.BindColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_LanguageID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_CustomerID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Title
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Text
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_RatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Rating
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Email
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Location
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_DateCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_DateLastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_DateLastUpdated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property REV_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV_Live
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count; Browsable False hides it from property grids.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReviewsRow
            Get
                ' Indexes Rows by position and casts the result. An out-of-range index raises the
                ' exception that the Rows collection throws.
                Return CType(Me.Rows(index), ReviewsRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events are raised from the OnRow overrides further down, after the base
        ''' handlers have run, and only when a handler is attached.
        ''' </summary>
        Public Event ReviewsRowChanging As ReviewsRowChangeEventHandler

        Public Event ReviewsRowChanged As ReviewsRowChangeEventHandler

        Public Event ReviewsRowDeleting As ReviewsRowChangeEventHandler

        Public Event ReviewsRowDeleted As ReviewsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overloads Sub AddReviewsRow(ByVal row As ReviewsRow)
            ' Adding runs the usual checks, such as MaxLength, and raises the Changing and Changed
            ' events.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overloads Function AddReviewsRow(ByVal REV_ProductID As Integer, ByVal REV_LanguageID As Byte, ByVal REV_CustomerID As Integer, ByVal REV_Title As String, ByVal REV_Text As String, ByVal REV_Rating As Byte, ByVal REV_Name As String, ByVal REV_Email As String, ByVal REV_Location As String, ByVal REV_DateCreated As Date, ByVal REV_DateLastUpdated As Date, ByVal REV_Live As String) As ReviewsRow
            ' NewRow has already given the row its next REV_ID.
            Dim rowReviewsRow As ReviewsRow = CType(Me.NewRow(), ReviewsRow)
            ' The array order must match the column order in InitClass. The leading Nothing leaves
            ' REV_ID at the value NewRow assigned, so in a fresh table three calls yield REV_ID
            ' values -1, -2 and -3.
            Dim columnValuesArray() As Object = New Object() {Nothing, REV_ProductID, REV_LanguageID, REV_CustomerID, REV_Title, REV_Text, REV_Rating, REV_Name, REV_Email, REV_Location, REV_DateCreated, REV_DateLastUpdated, REV_Live}
            rowReviewsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReviewsRow)
            Return rowReviewsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the columns;
            ' BindColumns then points the copy's fields at its own columns instead of leaving
            ' InitClass's originals there.
            Dim cln As ReviewsDataTable = CType(MyBase.Clone(), ReviewsDataTable)
            cln.BindColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns a table whose columns InitClass has already built; the base table uses this
            ' to create instances of the typed class.
            Return New ReviewsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub BindColumns()
            ' Each lookup uses the same key as InitClass. A column missing from the current schema
            ' leaves its field Nothing, and the typed row members for that column then fail when
            ' used.
            Me.columnREV_ID = Me.Columns(StringResolver.Lookup(-1389260637))
            Me.columnREV_ProductID = Me.Columns(StringResolver.Lookup(-1389301737))
            Me.columnREV_LanguageID = Me.Columns(StringResolver.Lookup(-1389301599))
            Me.columnREV_CustomerID = Me.Columns(StringResolver.Lookup(-1389260652))
            Me.columnREV_Title = Me.Columns(StringResolver.Lookup(-1389301757))
            Me.columnREV_Text = Me.Columns(StringResolver.Lookup(-1389301645))
            Me.columnREV_Rating = Me.Columns(StringResolver.Lookup(-1389301584))
            Me.columnREV_Name = Me.Columns(StringResolver.Lookup(-1389301662))
            Me.columnREV_Email = Me.Columns(StringResolver.Lookup(-1389301696))
            Me.columnREV_Location = Me.Columns(StringResolver.Lookup(-1389301675))
            Me.columnREV_DateCreated = Me.Columns(StringResolver.Lookup(-1389260671))
            Me.columnREV_DateLastUpdated = Me.Columns(StringResolver.Lookup(-1389260565))
            Me.columnREV_Live = Me.Columns(StringResolver.Lookup(-1389301622))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and AddReviewsRow's value array relies on that
            ' order.
            Me.columnREV_ID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389260637), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_ID)
            Me.columnREV_ProductID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_ProductID)
            Me.columnREV_LanguageID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301599), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_LanguageID)
            Me.columnREV_CustomerID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389260652), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_CustomerID)
            Me.columnREV_Title = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301757), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Title)
            Me.columnREV_Text = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301645), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Text)
            Me.columnREV_Rating = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301584), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Rating)
            Me.columnREV_Name = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301662), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Name)
            Me.columnREV_Email = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Email)
            Me.columnREV_Location = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301675), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Location)
            Me.columnREV_DateCreated = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389260671), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_DateCreated)
            Me.columnREV_DateLastUpdated = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389260565), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_DateLastUpdated)
            Me.columnREV_Live = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389301622), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnREV_Live)
            ' With seed -1 and step -1, rows created in this table get REV_ID -1, -2, -3 and so
            ' on. ReadOnly forbids changing the value once a row has been added to the table.
            Me.columnREV_ID.AutoIncrement = True
            Me.columnREV_ID.AutoIncrementSeed = -1
            Me.columnREV_ID.AutoIncrementStep = -1
            Me.columnREV_ID.ReadOnly = True
            ' MaxLength is enforced on assignment: for example, storing a two-character string in
            ' REV_Live, which is limited to 1, raises an ArgumentException. AllowDBNull is never
            ' changed here, so every column accepts DBNull.
            Me.columnREV_Title.MaxLength = 60
            Me.columnREV_Text.MaxLength = 4000
            Me.columnREV_Name.MaxLength = 30
            Me.columnREV_Email.MaxLength = 75
            Me.columnREV_Location.MaxLength = 30
            Me.columnREV_Live.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function NewReviewsRow() As ReviewsRow
            ' The new row is detached, holding defaults and the next REV_ID. It joins Rows only
            ' when AddReviewsRow is called.
            Return CType(Me.NewRow(), ReviewsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created by NewRow or loaded into this table goes through here, which is
            ' what lets the casts to ReviewsRow elsewhere succeed. GetRowType reports the same
            ' type.
            Return New ReviewsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReviewsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. Testing the hidden ReviewsRowChangedEvent field means
            ' event arguments are only allocated when someone is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.ReviewsRowChangedEvent) Is Nothing) Then
                RaiseEvent ReviewsRowChanged(Me, New ReviewsRowChangeEvent(CType(e.Row, ReviewsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the event raised before a change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.ReviewsRowChangingEvent) Is Nothing) Then
                RaiseEvent ReviewsRowChanging(Me, New ReviewsRowChangeEvent(CType(e.Row, ReviewsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the event raised after a row has been deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReviewsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReviewsRowDeleted(Me, New ReviewsRowChangeEvent(CType(e.Row, ReviewsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the event raised before a row is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReviewsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReviewsRowDeleting(Me, New ReviewsRowChangeEvent(CType(e.Row, ReviewsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub RemoveReviewsRow(ByVal row As ReviewsRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ' deletion stays behind in this table.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisReviewsData = New kartrisReviewsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringResolver.Lookup(-1389351528)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
            ' unbounded. Lax validates a matched element only when a schema for it is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringResolver.Lookup(-1389351437)
            ' This second wildcard must occur at least once; MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringResolver.Lookup(-1389351485)
            ' The first attribute is fixed to the namespace of the throwaway DataSet instance,
            ' while the second attribute's name and value both come from StringResolver.
            attribute1.FixedValue = ds.Namespace
            complexType.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringResolver.Lookup(-1389352397)
            attribute2.FixedValue = StringResolver.Lookup(-1389260591)
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' If xs already holds an identical schema for the namespace, the byte comparison
            ' returns before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 keeps each comparison free of bytes from the previous
                        ' candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte()))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return complexType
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
            ' Reached when nothing matched, so the schema is added next to any others for that
            ' namespace.
            xs.Add(dsSchema)
            Return complexType
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ReviewsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Captured once in the constructor; the property accessors below all go through it.
        ''' </summary>
        Private tableReviews As ReviewsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReviews = CType(Me.Table, ReviewsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_ID() As Short
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_IDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389260488), e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableReviews.REV_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_ProductID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_ProductIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389260426), e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableReviews.REV_ProductIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_LanguageID() As Byte
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_LanguageIDColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389260369), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableReviews.REV_LanguageIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_CustomerID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_CustomerIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389260315), e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableReviews.REV_CustomerIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Title() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257189), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_TitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Text() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_TextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257132), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_TextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Rating() As Byte
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_RatingColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257072), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableReviews.REV_RatingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257014), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389256954), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Location() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_LocationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389256893), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_LocationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_DateCreated() As Date
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_DateCreatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389256709), e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableReviews.REV_DateCreatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_DateLastUpdated() As Date
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_DateLastUpdatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257682), e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableReviews.REV_DateLastUpdatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property REV_Live() As String
            Get
                Try
                    Return CType(Me(Me.tableReviews.REV_LiveColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389257631), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableReviews.REV_LiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_IDNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_IDNull()
            Me(Me.tableReviews.REV_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_ProductIDNull() As Boolean
            ' Check before reading REV_ProductID, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableReviews.REV_ProductIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_ProductIDNull()
            Me(Me.tableReviews.REV_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_LanguageIDNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_LanguageIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_LanguageIDNull()
            Me(Me.tableReviews.REV_LanguageIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_CustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_CustomerIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_CustomerIDNull()
            Me(Me.tableReviews.REV_CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_TitleNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_TitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_TitleNull()
            ' DBNull is accepted because AllowDBNull keeps its default of True, and MaxLength does
            ' not apply to a null cell.
            Me(Me.tableReviews.REV_TitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_TextNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_TextColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_TextNull()
            Me(Me.tableReviews.REV_TextColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_RatingNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_RatingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_RatingNull()
            Me(Me.tableReviews.REV_RatingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_NameNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_NameNull()
            Me(Me.tableReviews.REV_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_EmailNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_EmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_EmailNull()
            Me(Me.tableReviews.REV_EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_LocationNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_LocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_LocationNull()
            Me(Me.tableReviews.REV_LocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_DateCreatedNull() As Boolean
            ' Check before reading REV_DateCreated, whose Date getter cannot represent a missing
            ' value.
            Return Me.IsNull(Me.tableReviews.REV_DateCreatedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_DateCreatedNull()
            Me(Me.tableReviews.REV_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_DateLastUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_DateLastUpdatedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_DateLastUpdatedNull()
            Me(Me.tableReviews.REV_DateLastUpdatedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Function IsREV_LiveNull() As Boolean
            Return Me.IsNull(Me.tableReviews.REV_LiveColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub SetREV_LiveNull()
            ' Nulling a cell raises the same row-change events as any other assignment to a row
            ' that is in the table.
            Me(Me.tableReviews.REV_LiveColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ReviewsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ReviewsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New(ByVal row As ReviewsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Row() As ReviewsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

End Class
