Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisKBData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class kartrisKBData
    Inherits Global.System.Data.DataSet

    Private tableKnowledgeBase As KnowledgeBaseDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.BindKnowledgeBaseTable(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("KnowledgeBase")) Is Nothing) Then
                MyBase.Tables.Add(New KnowledgeBaseDataTable(ds.Tables("KnowledgeBase")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitKnowledgeBase()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property KnowledgeBase() As KnowledgeBaseDataTable
        Get
            Return Me.tableKnowledgeBase
        End Get
    End Property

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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisKBData = CType(MyBase.Clone, kartrisKBData)
        cln.InitKnowledgeBase()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("KnowledgeBase")) Is Nothing) Then
                MyBase.Tables.Add(New KnowledgeBaseDataTable(ds.Tables("KnowledgeBase")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitKnowledgeBase()
        Else
            Me.ReadXml(reader)
            Me.InitKnowledgeBase()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub InitKnowledgeBase()
        Me.BindKnowledgeBaseTable(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub BindKnowledgeBaseTable(ByVal initTable As Boolean)
        Me.tableKnowledgeBase = CType(MyBase.Tables("KnowledgeBase"), KnowledgeBaseDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKnowledgeBase) Is Nothing) Then
                Me.tableKnowledgeBase.BindColumns()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "kartrisKBData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/kartrisKBData.xsd"
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKnowledgeBase = New KnowledgeBaseDataTable()
        MyBase.Tables.Add(Me.tableKnowledgeBase)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeKnowledgeBase() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitKnowledgeBase()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisKBData = New kartrisKBData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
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
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub KnowledgeBaseRowChangeEventHandler(ByVal sender As Object, ByVal e As KnowledgeBaseRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class KnowledgeBaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of KnowledgeBaseRow)

        Private columnKB_ID As Global.System.Data.DataColumn

        Private columnKB_DateCreated As Global.System.Data.DataColumn

        Private columnKB_DateUpdated As Global.System.Data.DataColumn

        Private columnKB_Live As Global.System.Data.DataColumn

        Private columnLANG_ID As Global.System.Data.DataColumn

        Private columnKB_Title As Global.System.Data.DataColumn

        Private columnKB_MetaDescription As Global.System.Data.DataColumn

        Private columnKB_MetaKeywords As Global.System.Data.DataColumn

        Private columnKB_Text As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "KnowledgeBase"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.BindColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_DateCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_DateUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_DateUpdated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_Live
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_Title
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_MetaDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_MetaDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_MetaKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_MetaKeywords
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KB_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKB_Text
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KnowledgeBaseRow
            Get
                Return CType(Me.Rows(index), KnowledgeBaseRow)
            End Get
        End Property

        Public Event KnowledgeBaseRowChanging As KnowledgeBaseRowChangeEventHandler

        Public Event KnowledgeBaseRowChanged As KnowledgeBaseRowChangeEventHandler

        Public Event KnowledgeBaseRowDeleting As KnowledgeBaseRowChangeEventHandler

        Public Event KnowledgeBaseRowDeleted As KnowledgeBaseRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddKnowledgeBaseRow(ByVal row As KnowledgeBaseRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddKnowledgeBaseRow(ByVal KB_ID As Integer, ByVal KB_DateCreated As Date, ByVal KB_DateUpdated As Date, ByVal KB_Live As Boolean, ByVal LANG_ID As Byte, ByVal KB_Title As String, ByVal KB_MetaDescription As String, ByVal KB_MetaKeywords As String, ByVal KB_Text As String) As KnowledgeBaseRow
            Dim rowKnowledgeBaseRow As KnowledgeBaseRow = CType(Me.NewRow, KnowledgeBaseRow)
            Dim columnValuesArray() As Object = New Object() {KB_ID, KB_DateCreated, KB_DateUpdated, KB_Live, LANG_ID, KB_Title, KB_MetaDescription, KB_MetaKeywords, KB_Text}
            rowKnowledgeBaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKnowledgeBaseRow)
            Return rowKnowledgeBaseRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KnowledgeBaseDataTable = CType(MyBase.Clone, KnowledgeBaseDataTable)
            cln.BindColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KnowledgeBaseDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub BindColumns()
            Me.columnKB_ID = MyBase.Columns("KB_ID")
            Me.columnKB_DateCreated = MyBase.Columns("KB_DateCreated")
            Me.columnKB_DateUpdated = MyBase.Columns("KB_DateUpdated")
            Me.columnKB_Live = MyBase.Columns("KB_Live")
            Me.columnLANG_ID = MyBase.Columns("LANG_ID")
            Me.columnKB_Title = MyBase.Columns("KB_Title")
            Me.columnKB_MetaDescription = MyBase.Columns("KB_MetaDescription")
            Me.columnKB_MetaKeywords = MyBase.Columns("KB_MetaKeywords")
            Me.columnKB_Text = MyBase.Columns("KB_Text")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnKB_ID = New Global.System.Data.DataColumn("KB_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_ID)
            Me.columnKB_DateCreated = New Global.System.Data.DataColumn("KB_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_DateCreated)
            Me.columnKB_DateUpdated = New Global.System.Data.DataColumn("KB_DateUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_DateUpdated)
            Me.columnKB_Live = New Global.System.Data.DataColumn("KB_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_Live)
            Me.columnLANG_ID = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_ID)
            Me.columnKB_Title = New Global.System.Data.DataColumn("KB_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_Title)
            Me.columnKB_MetaDescription = New Global.System.Data.DataColumn("KB_MetaDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_MetaDescription)
            Me.columnKB_MetaKeywords = New Global.System.Data.DataColumn("KB_MetaKeywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_MetaKeywords)
            Me.columnKB_Text = New Global.System.Data.DataColumn("KB_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKB_Text)
            Me.columnKB_Title.MaxLength = 2147483647
            Me.columnKB_MetaDescription.MaxLength = 2147483647
            Me.columnKB_MetaKeywords.MaxLength = 2147483647
            Me.columnKB_Text.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewKnowledgeBaseRow() As KnowledgeBaseRow
            Return CType(Me.NewRow, KnowledgeBaseRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KnowledgeBaseRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KnowledgeBaseRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KnowledgeBaseRowChangedEvent) Is Nothing) Then
                RaiseEvent KnowledgeBaseRowChanged(Me, New KnowledgeBaseRowChangeEvent(CType(e.Row, KnowledgeBaseRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KnowledgeBaseRowChangingEvent) Is Nothing) Then
                RaiseEvent KnowledgeBaseRowChanging(Me, New KnowledgeBaseRowChangeEvent(CType(e.Row, KnowledgeBaseRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KnowledgeBaseRowDeletedEvent) Is Nothing) Then
                RaiseEvent KnowledgeBaseRowDeleted(Me, New KnowledgeBaseRowChangeEvent(CType(e.Row, KnowledgeBaseRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KnowledgeBaseRowDeletingEvent) Is Nothing) Then
                RaiseEvent KnowledgeBaseRowDeleting(Me, New KnowledgeBaseRowChangeEvent(CType(e.Row, KnowledgeBaseRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveKnowledgeBaseRow(ByVal row As KnowledgeBaseRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisKBData = New kartrisKBData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KnowledgeBaseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class KnowledgeBaseRow
        Inherits Global.System.Data.DataRow

        Private tableKnowledgeBase As KnowledgeBaseDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKnowledgeBase = CType(Me.Table, KnowledgeBaseDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_ID' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableKnowledgeBase.KB_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_DateCreated() As Date
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_DateCreatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_DateCreated' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableKnowledgeBase.KB_DateCreatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_DateUpdated() As Date
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_DateUpdatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_DateUpdated' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableKnowledgeBase.KB_DateUpdatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_Live() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_LiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_Live' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableKnowledgeBase.KB_LiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LANG_ID() As Byte
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.LANG_IDColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'LANG_ID' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableKnowledgeBase.LANG_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_Title() As String
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_Title' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableKnowledgeBase.KB_TitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_MetaDescription() As String
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_MetaDescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_MetaDescription' ist DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableKnowledgeBase.KB_MetaDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_MetaKeywords() As String
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_MetaKeywordsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_MetaKeywords' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableKnowledgeBase.KB_MetaKeywordsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KB_Text() As String
            Get
                Try
                    Return CType(Me(Me.tableKnowledgeBase.KB_TextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Tabelle 'KnowledgeBase' und Spalte 'KB_Text' ist DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableKnowledgeBase.KB_TextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_IDNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_IDNull()
            Me(Me.tableKnowledgeBase.KB_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_DateCreatedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_DateCreatedNull()
            Me(Me.tableKnowledgeBase.KB_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_DateUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_DateUpdatedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_DateUpdatedNull()
            Me(Me.tableKnowledgeBase.KB_DateUpdatedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_LiveNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_LiveColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_LiveNull()
            Me(Me.tableKnowledgeBase.KB_LiveColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLANG_IDNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.LANG_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLANG_IDNull()
            Me(Me.tableKnowledgeBase.LANG_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_TitleNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_TitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_TitleNull()
            Me(Me.tableKnowledgeBase.KB_TitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_MetaDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_MetaDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_MetaDescriptionNull()
            Me(Me.tableKnowledgeBase.KB_MetaDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_MetaKeywordsNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_MetaKeywordsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_MetaKeywordsNull()
            Me(Me.tableKnowledgeBase.KB_MetaKeywordsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKB_TextNull() As Boolean
            Return Me.IsNull(Me.tableKnowledgeBase.KB_TextColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKB_TextNull()
            Me(Me.tableKnowledgeBase.KB_TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class KnowledgeBaseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KnowledgeBaseRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As KnowledgeBaseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As KnowledgeBaseRow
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
