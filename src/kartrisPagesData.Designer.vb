Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisPagesData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class kartrisPagesData
    Inherits Global.System.Data.DataSet
    
    Private tablePages As PagesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.RefreshPagesTable(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Pages")) Is Nothing) Then
                MyBase.Tables.Add(New PagesDataTable(ds.Tables("Pages")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.RefreshPagesTable
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pages() As PagesDataTable
        Get
            Return Me.tablePages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisPagesData = CType(MyBase.Clone,kartrisPagesData)
        cln.RefreshPagesTable
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Pages")) Is Nothing) Then
                MyBase.Tables.Add(New PagesDataTable(ds.Tables("Pages")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.RefreshPagesTable
        Else
            Me.ReadXml(reader)
            Me.RefreshPagesTable
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub RefreshPagesTable()
        Me.RefreshPagesTable(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub RefreshPagesTable(ByVal initTable As Boolean)
        Me.tablePages = CType(MyBase.Tables("Pages"),PagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePages) Is Nothing) Then
                Me.tablePages.BindColumns
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "kartrisPagesData"
        Me.Prefix = ""
        Me.Namespace = "http://www.w3.org/2001/XMLSchema"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePages = New PagesDataTable
        MyBase.Tables.Add(Me.tablePages)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.RefreshPagesTable
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisPagesData = New kartrisPagesData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub PagesRowChangeEventHandler(ByVal sender As Object, ByVal e As PagesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PagesRow)
        
        Private columnPAGE_ID As Global.System.Data.DataColumn
        
        Private columnPAGE_Name As Global.System.Data.DataColumn
        
        Private columnLANG_ID As Global.System.Data.DataColumn
        
        Private columnPAGE_Title As Global.System.Data.DataColumn
        
        Private columnPAGE_MetaDescription As Global.System.Data.DataColumn
        
        Private columnPAGE_MetaKeywords As Global.System.Data.DataColumn
        
        Private columnPAGE_Text As Global.System.Data.DataColumn
        
        Private columnPAGE_DateAdded As Global.System.Data.DataColumn
        
        Private columnPAGE_LastUpdated As Global.System.Data.DataColumn
        
        Private columnPAGE_Live As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.BindColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_MetaDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_MetaDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_MetaKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_MetaKeywords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_DateAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_DateAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_LastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAGE_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PagesRow
            Get
                Return CType(Me.Rows(index),PagesRow)
            End Get
        End Property
        
        Public Event PagesRowChanging As PagesRowChangeEventHandler
        
        Public Event PagesRowChanged As PagesRowChangeEventHandler
        
        Public Event PagesRowDeleting As PagesRowChangeEventHandler
        
        Public Event PagesRowDeleted As PagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPagesRow(ByVal row As PagesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPagesRow(ByVal PAGE_ID As Short, ByVal PAGE_Name As String, ByVal LANG_ID As Byte, ByVal PAGE_Title As String, ByVal PAGE_MetaDescription As String, ByVal PAGE_MetaKeywords As String, ByVal PAGE_Text As String, ByVal PAGE_DateAdded As Date, ByVal PAGE_LastUpdated As Date, ByVal PAGE_Live As Boolean) As PagesRow
            Dim rowPagesRow As PagesRow = CType(Me.NewRow,PagesRow)
            Dim columnValuesArray() As Object = New Object() {PAGE_ID, PAGE_Name, LANG_ID, PAGE_Title, PAGE_MetaDescription, PAGE_MetaKeywords, PAGE_Text, PAGE_DateAdded, PAGE_LastUpdated, PAGE_Live}
            rowPagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPagesRow)
            Return rowPagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagesDataTable = CType(MyBase.Clone,PagesDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me.columnPAGE_ID = MyBase.Columns("PAGE_ID")
            Me.columnPAGE_Name = MyBase.Columns("PAGE_Name")
            Me.columnLANG_ID = MyBase.Columns("LANG_ID")
            Me.columnPAGE_Title = MyBase.Columns("PAGE_Title")
            Me.columnPAGE_MetaDescription = MyBase.Columns("PAGE_MetaDescription")
            Me.columnPAGE_MetaKeywords = MyBase.Columns("PAGE_MetaKeywords")
            Me.columnPAGE_Text = MyBase.Columns("PAGE_Text")
            Me.columnPAGE_DateAdded = MyBase.Columns("PAGE_DateAdded")
            Me.columnPAGE_LastUpdated = MyBase.Columns("PAGE_LastUpdated")
            Me.columnPAGE_Live = MyBase.Columns("PAGE_Live")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPAGE_ID = New Global.System.Data.DataColumn("PAGE_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_ID)
            Me.columnPAGE_Name = New Global.System.Data.DataColumn("PAGE_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Name)
            Me.columnLANG_ID = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANG_ID)
            Me.columnPAGE_Title = New Global.System.Data.DataColumn("PAGE_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Title)
            Me.columnPAGE_MetaDescription = New Global.System.Data.DataColumn("PAGE_MetaDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_MetaDescription)
            Me.columnPAGE_MetaKeywords = New Global.System.Data.DataColumn("PAGE_MetaKeywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_MetaKeywords)
            Me.columnPAGE_Text = New Global.System.Data.DataColumn("PAGE_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Text)
            Me.columnPAGE_DateAdded = New Global.System.Data.DataColumn("PAGE_DateAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_DateAdded)
            Me.columnPAGE_LastUpdated = New Global.System.Data.DataColumn("PAGE_LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_LastUpdated)
            Me.columnPAGE_Live = New Global.System.Data.DataColumn("PAGE_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_Live)
            Me.columnPAGE_Name.MaxLength = 50
            Me.columnPAGE_Title.MaxLength = 2147483647
            Me.columnPAGE_MetaDescription.MaxLength = 2147483647
            Me.columnPAGE_MetaKeywords.MaxLength = 2147483647
            Me.columnPAGE_Text.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPagesRow() As PagesRow
            Return CType(Me.NewRow,PagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PagesRowChangedEvent) Is Nothing) Then
                RaiseEvent PagesRowChanged(Me, New PagesRowChangeEvent(CType(e.Row,PagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PagesRowChangingEvent) Is Nothing) Then
                RaiseEvent PagesRowChanging(Me, New PagesRowChangeEvent(CType(e.Row,PagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PagesRowDeletedEvent) Is Nothing) Then
                RaiseEvent PagesRowDeleted(Me, New PagesRowChangeEvent(CType(e.Row,PagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PagesRowDeletingEvent) Is Nothing) Then
                RaiseEvent PagesRowDeleting(Me, New PagesRowChangeEvent(CType(e.Row,PagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePagesRow(ByVal row As PagesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As kartrisPagesData = New kartrisPagesData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PagesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PagesRow
        Inherits Global.System.Data.DataRow
        
        Private tablePages As PagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePages = CType(Me.Table,PagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePages.LANG_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_MetaDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_MetaDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_MetaDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_MetaKeywords() As String
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_MetaKeywordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_DateAdded() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_DateAddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_DateAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_LastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_LastUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGE_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePages.PAGE_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error.Otherwise...By default, when a value is null in the database, then the genera"& _ 
                            "ted DataSet class will throw a StrongTypingException when trying to access the "& _ 
                            "value. If you do not want exceptions to be thrown, then go to the DataSet in th"& _ 
                            "e designer, and change the Null Value property for this column to something oth"& _ 
                            "er than Throw Exception.", e)
                End Try
            End Get
            Set
                Me(Me.tablePages.PAGE_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_IDNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_IDNull()
            Me(Me.tablePages.PAGE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_NameNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_NameNull()
            Me(Me.tablePages.PAGE_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_IDNull() As Boolean
            Return Me.IsNull(Me.tablePages.LANG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_IDNull()
            Me(Me.tablePages.LANG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_TitleNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_TitleNull()
            Me(Me.tablePages.PAGE_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_MetaDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_MetaDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_MetaDescriptionNull()
            Me(Me.tablePages.PAGE_MetaDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_MetaKeywordsNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_MetaKeywordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_MetaKeywordsNull()
            Me(Me.tablePages.PAGE_MetaKeywordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_TextNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_TextNull()
            Me(Me.tablePages.PAGE_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_DateAddedNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_DateAddedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_DateAddedNull()
            Me(Me.tablePages.PAGE_DateAddedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_LastUpdatedNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_LastUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_LastUpdatedNull()
            Me(Me.tablePages.PAGE_LastUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAGE_LiveNull() As Boolean
            Return Me.IsNull(Me.tablePages.PAGE_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAGE_LiveNull()
            Me(Me.tablePages.PAGE_LiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PagesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PagesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PagesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
