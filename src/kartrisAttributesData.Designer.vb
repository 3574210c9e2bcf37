'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisAttributesData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class kartrisAttributesData
    Inherits Global.System.Data.DataSet
    
    Private tableAttributes As AttributesDataTable
    
    Private tableAttributeValues As AttributeValuesDataTable
    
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
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(StringResolver.Lookup(-1389352888), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(StringResolver.Lookup(-1389283969))) Is Nothing) Then
                MyBase.Tables.Add(New AttributesDataTable(ds.Tables(StringResolver.Lookup(-1389283969))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389283930))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeValuesDataTable(ds.Tables(StringResolver.Lookup(-1389283930))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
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
    Public ReadOnly Property Attributes() As AttributesDataTable
        Get
            Return Me.tableAttributes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AttributeValues() As AttributeValuesDataTable
        Get
            Return Me.tableAttributeValues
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
        Dim cln As kartrisAttributesData = CType(MyBase.Clone,kartrisAttributesData)
        cln.InitVars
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(StringResolver.Lookup(-1389283969))) Is Nothing) Then
                MyBase.Tables.Add(New AttributesDataTable(ds.Tables(StringResolver.Lookup(-1389283969))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389283930))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeValuesDataTable(ds.Tables(StringResolver.Lookup(-1389283930))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAttributes = CType(MyBase.Tables(StringResolver.Lookup(-1389283969)),AttributesDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableAttributes) Is Nothing)) Then
            Me.tableAttributes.InitVars
        End If
        Me.tableAttributeValues = CType(MyBase.Tables(StringResolver.Lookup(-1389283930)),AttributeValuesDataTable)
        If ((initTable = true)  _
                    AndAlso (Not (Me.tableAttributeValues) Is Nothing)) Then
            Me.tableAttributeValues.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = StringResolver.Lookup(-1389285231)
        Me.Prefix = String.Empty
        Me.Namespace = StringResolver.Lookup(-1389285131)
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAttributes = New AttributesDataTable()
        MyBase.Tables.Add(Me.tableAttributes)
        Me.tableAttributeValues = New AttributeValuesDataTable()
        MyBase.Tables.Add(Me.tableAttributeValues)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttributes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttributeValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisAttributesData = New kartrisAttributesData()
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
    
    Public Delegate Sub AttributesRowChangeEventHandler(ByVal sender As Object, ByVal e As AttributesRowChangeEvent)
    
    Public Delegate Sub AttributeValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As AttributeValuesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttributesRow)
        
        Private columnATTRIB_ID As Global.System.Data.DataColumn
        
        Private columnATTRIB_Type As Global.System.Data.DataColumn
        
        Private columnATTRIB_Live As Global.System.Data.DataColumn
        
        Private columnATTRIB_FastEntry As Global.System.Data.DataColumn
        
        Private columnATTRIB_ShowFrontend As Global.System.Data.DataColumn
        
        Private columnATTRIB_ShowSearch As Global.System.Data.DataColumn
        
        Private columnATTRIB_OrderByValue As Global.System.Data.DataColumn
        
        Private columnATTRIB_Compare As Global.System.Data.DataColumn
        
        Private columnATTRIB_Special As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389283969)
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
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_FastEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_FastEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_ShowFrontendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ShowFrontend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_ShowSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_ShowSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_OrderByValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_CompareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Compare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIB_SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIB_Special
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttributesRow
            Get
                Return CType(Me.Rows(index),AttributesRow)
            End Get
        End Property
        
        Public Event AttributesRowChanging As AttributesRowChangeEventHandler
        
        Public Event AttributesRowChanged As AttributesRowChangeEventHandler
        
        Public Event AttributesRowDeleting As AttributesRowChangeEventHandler
        
        Public Event AttributesRowDeleted As AttributesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAttributesRow(ByVal row As AttributesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAttributesRow( _
                    ByVal ATTRIB_ID As Byte,  _
                    ByVal ATTRIB_Type As String,  _
                    ByVal ATTRIB_Live As Boolean,  _
                    ByVal ATTRIB_FastEntry As Boolean,  _
                    ByVal ATTRIB_ShowFrontend As Boolean,  _
                    ByVal ATTRIB_ShowSearch As Boolean,  _
                    ByVal ATTRIB_OrderByValue As Byte,  _
                    ByVal ATTRIB_Compare As String,  _
                    ByVal ATTRIB_Special As Boolean) As AttributesRow
            Dim rowAttributesRow As AttributesRow = CType(Me.NewRow,AttributesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(0) = ATTRIB_ID
            columnValuesArray(1) = ATTRIB_Type
            columnValuesArray(2) = ATTRIB_Live
            columnValuesArray(3) = ATTRIB_FastEntry
            columnValuesArray(4) = ATTRIB_ShowFrontend
            columnValuesArray(5) = ATTRIB_ShowSearch
            columnValuesArray(6) = ATTRIB_OrderByValue
            columnValuesArray(7) = ATTRIB_Compare
            columnValuesArray(8) = ATTRIB_Special
            rowAttributesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributesRow)
            Return rowAttributesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributesDataTable = CType(MyBase.Clone,AttributesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnATTRIB_ID = MyBase.Columns(StringResolver.Lookup(-1389324742))
            Me.columnATTRIB_Type = MyBase.Columns(StringResolver.Lookup(-1389315517))
            Me.columnATTRIB_Live = MyBase.Columns(StringResolver.Lookup(-1389355419))
            Me.columnATTRIB_FastEntry = MyBase.Columns(StringResolver.Lookup(-1389283988))
            Me.columnATTRIB_ShowFrontend = MyBase.Columns(StringResolver.Lookup(-1389355437))
            Me.columnATTRIB_ShowSearch = MyBase.Columns(StringResolver.Lookup(-1389355335))
            Me.columnATTRIB_OrderByValue = MyBase.Columns(StringResolver.Lookup(-1389355359))
            Me.columnATTRIB_Compare = MyBase.Columns(StringResolver.Lookup(-1389315279))
            Me.columnATTRIB_Special = MyBase.Columns(StringResolver.Lookup(-1389284009))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnATTRIB_ID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389324742), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ID)
            Me.columnATTRIB_Type = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389315517), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Type)
            Me.columnATTRIB_Live = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389355419), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Live)
            Me.columnATTRIB_FastEntry = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389283988), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_FastEntry)
            Me.columnATTRIB_ShowFrontend = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389355437), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowFrontend)
            Me.columnATTRIB_ShowSearch = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389355335), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_ShowSearch)
            Me.columnATTRIB_OrderByValue = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389355359), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_OrderByValue)
            Me.columnATTRIB_Compare = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389315279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Compare)
            Me.columnATTRIB_Special = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389284009), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIB_Special)
            Me.columnATTRIB_ID.AllowDBNull = false
            Me.columnATTRIB_ID.ReadOnly = true
            Me.columnATTRIB_Type.MaxLength = 1
            Me.columnATTRIB_Compare.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAttributesRow() As AttributesRow
            Return CType(Me.NewRow,AttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AttributesRowChanged(Me, New AttributesRowChangeEvent(CType(e.Row,AttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AttributesRowChanging(Me, New AttributesRowChangeEvent(CType(e.Row,AttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AttributesRowDeleted(Me, New AttributesRowChangeEvent(CType(e.Row,AttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AttributesRowDeleting(Me, New AttributesRowChangeEvent(CType(e.Row,AttributesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAttributesRow(ByVal row As AttributesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisAttributesData = New kartrisAttributesData()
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
            attribute2.FixedValue = StringResolver.Lookup(-1389284032)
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
    Public Class AttributesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAttributes As AttributesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttributes = CType(Me.Table,AttributesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_ID() As Byte
            Get
                Return CType(Me(Me.tableAttributes.ATTRIB_IDColumn),Byte)
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389283879), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284849), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_FastEntry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_FastEntryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284795), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_FastEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_ShowFrontend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_ShowFrontendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284620), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_ShowFrontendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_ShowSearch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_ShowSearchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284574), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_ShowSearchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_OrderByValue() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_OrderByValueColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284526), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_OrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_Compare() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_CompareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389284480), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_CompareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIB_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAttributes.ATTRIB_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389285323), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributes.ATTRIB_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_TypeNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_TypeNull()
            Me(Me.tableAttributes.ATTRIB_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_LiveNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_LiveNull()
            Me(Me.tableAttributes.ATTRIB_LiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_FastEntryNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_FastEntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_FastEntryNull()
            Me(Me.tableAttributes.ATTRIB_FastEntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_ShowFrontendNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_ShowFrontendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_ShowFrontendNull()
            Me(Me.tableAttributes.ATTRIB_ShowFrontendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_ShowSearchNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_ShowSearchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_ShowSearchNull()
            Me(Me.tableAttributes.ATTRIB_ShowSearchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_OrderByValueNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_OrderByValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_OrderByValueNull()
            Me(Me.tableAttributes.ATTRIB_OrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_CompareNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_CompareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_CompareNull()
            Me(Me.tableAttributes.ATTRIB_CompareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIB_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableAttributes.ATTRIB_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIB_SpecialNull()
            Me(Me.tableAttributes.ATTRIB_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AttributesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AttributesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AttributesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AttributesRow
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AttributeValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttributeValuesRow)
        
        Private columnATTRIBV_ID As Global.System.Data.DataColumn
        
        Private columnATTRIBV_AttributeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389283930)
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
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIBV_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTRIBV_AttributeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTRIBV_AttributeID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttributeValuesRow
            Get
                Return CType(Me.Rows(index),AttributeValuesRow)
            End Get
        End Property
        
        Public Event AttributeValuesRowChanging As AttributeValuesRowChangeEventHandler
        
        Public Event AttributeValuesRowChanged As AttributeValuesRowChangeEventHandler
        
        Public Event AttributeValuesRowDeleting As AttributeValuesRowChangeEventHandler
        
        Public Event AttributeValuesRowDeleted As AttributeValuesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAttributeValuesRow(ByVal row As AttributeValuesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAttributeValuesRow(ByVal ATTRIBV_AttributeID As Byte) As AttributeValuesRow
            Dim rowAttributeValuesRow As AttributeValuesRow = CType(Me.NewRow,AttributeValuesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ATTRIBV_AttributeID}
            rowAttributeValuesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributeValuesRow)
            Return rowAttributeValuesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByATTRIBV_ID(ByVal ATTRIBV_ID As Integer) As AttributeValuesRow
            Return CType(Me.Rows.Find(New Object() {ATTRIBV_ID}),AttributeValuesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributeValuesDataTable = CType(MyBase.Clone,AttributeValuesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributeValuesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnATTRIBV_ID = MyBase.Columns(StringResolver.Lookup(-1389357036))
            Me.columnATTRIBV_AttributeID = MyBase.Columns(StringResolver.Lookup(-1389283952))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnATTRIBV_ID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389357036), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIBV_ID)
            Me.columnATTRIBV_AttributeID = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389283952), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTRIBV_AttributeID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint( _
                        StringResolver.Lookup(-1389339571), New Global.System.Data.DataColumn() {Me.columnATTRIBV_ID}, true))
            Me.columnATTRIBV_ID.AutoIncrement = true
            Me.columnATTRIBV_ID.AutoIncrementSeed = -1
            Me.columnATTRIBV_ID.AutoIncrementStep = -1
            Me.columnATTRIBV_ID.AllowDBNull = false
            Me.columnATTRIBV_ID.ReadOnly = true
            Me.columnATTRIBV_ID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAttributeValuesRow() As AttributeValuesRow
            Return CType(Me.NewRow,AttributeValuesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributeValuesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributeValuesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AttributeValuesRowChanged(Me, New AttributeValuesRowChangeEvent(CType(e.Row,AttributeValuesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AttributeValuesRowChanging(Me, New AttributeValuesRowChangeEvent(CType(e.Row,AttributeValuesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AttributeValuesRowDeleted(Me, New AttributeValuesRowChangeEvent(CType(e.Row,AttributeValuesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AttributeValuesRowDeleting(Me, New AttributeValuesRowChangeEvent(CType(e.Row,AttributeValuesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAttributeValuesRow(ByVal row As AttributeValuesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisAttributesData = New kartrisAttributesData()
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
            attribute2.FixedValue = StringResolver.Lookup(-1389283850)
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
    Public Class AttributeValuesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAttributeValues As AttributeValuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttributeValues = CType(Me.Table,AttributeValuesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIBV_ID() As Integer
            Get
                Return CType(Me(Me.tableAttributeValues.ATTRIBV_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAttributeValues.ATTRIBV_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTRIBV_AttributeID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAttributeValues.ATTRIBV_AttributeIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389285274), e)
                End Try
            End Get
            Set
                Me(Me.tableAttributeValues.ATTRIBV_AttributeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTRIBV_AttributeIDNull() As Boolean
            Return Me.IsNull(Me.tableAttributeValues.ATTRIBV_AttributeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTRIBV_AttributeIDNull()
            Me(Me.tableAttributeValues.ATTRIBV_AttributeIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AttributeValuesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AttributeValuesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AttributeValuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AttributeValuesRow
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
