'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisPromotionsData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class kartrisPromotionsData
    Inherits Global.System.Data.DataSet
    
    Private tablePromotions As PromotionsDataTable
    
    Private tablePromotionStrings As PromotionStringsDataTable
    
    Private tablePromotionParts As PromotionPartsDataTable
    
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
            Me.InitTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(Global.StringResolver.Lookup(-1389352888), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333248))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333248))))
            End If
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333161))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionStringsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333161))))
            End If
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333103))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionPartsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333103))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables
        Else
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            Me.ReadXmlSchema(schemaReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Promotions() As PromotionsDataTable
        Get
            Return Me.tablePromotions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PromotionStrings() As PromotionStringsDataTable
        Get
            Return Me.tablePromotionStrings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PromotionParts() As PromotionPartsDataTable
        Get
            Return Me.tablePromotionParts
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
        Dim cln As kartrisPromotionsData = CType(MyBase.Clone,kartrisPromotionsData)
        cln.InitTables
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
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333248))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333248))))
            End If
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333161))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionStringsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333161))))
            End If
            If (Not (ds.Tables(Global.StringResolver.Lookup(-1389333103))) Is Nothing) Then
                MyBase.Tables.Add(New PromotionPartsDataTable(ds.Tables(Global.StringResolver.Lookup(-1389333103))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables
        Else
            Me.ReadXml(reader)
            Me.InitTables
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
    Friend Overloads Sub InitTables()
        Me.InitTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitTables(ByVal initTable As Boolean)
        Me.tablePromotions = CType(MyBase.Tables(Global.StringResolver.Lookup(-1389333248)),PromotionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePromotions) Is Nothing) Then
                Me.tablePromotions.InitColumns
            End If
        End If
        Me.tablePromotionStrings = CType(MyBase.Tables(Global.StringResolver.Lookup(-1389333161)),PromotionStringsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePromotionStrings) Is Nothing) Then
                Me.tablePromotionStrings.InitColumns
            End If
        End If
        Me.tablePromotionParts = CType(MyBase.Tables(Global.StringResolver.Lookup(-1389333103)),PromotionPartsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePromotionParts) Is Nothing) Then
                Me.tablePromotionParts.InitColumns
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = Global.StringResolver.Lookup(-1389330779)
        Me.Prefix = String.Empty
        Me.Namespace = Global.StringResolver.Lookup(-1389330807)
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePromotions = New PromotionsDataTable()
        MyBase.Tables.Add(Me.tablePromotions)
        Me.tablePromotionStrings = New PromotionStringsDataTable()
        MyBase.Tables.Add(Me.tablePromotionStrings)
        Me.tablePromotionParts = New PromotionPartsDataTable()
        MyBase.Tables.Add(Me.tablePromotionParts)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePromotions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePromotionStrings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePromotionParts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisPromotionsData = New kartrisPromotionsData()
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
    
    Public Delegate Sub PromotionsRowChangeEventHandler(ByVal sender As Object, ByVal e As PromotionsRowChangeEvent)
    
    Public Delegate Sub PromotionStringsRowChangeEventHandler(ByVal sender As Object, ByVal e As PromotionStringsRowChangeEvent)
    
    Public Delegate Sub PromotionPartsRowChangeEventHandler(ByVal sender As Object, ByVal e As PromotionPartsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PromotionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PromotionsRow)
        
        Private columnPROM_ID As Global.System.Data.DataColumn
        
        Private columnPROM_StartDate As Global.System.Data.DataColumn
        
        Private columnPROM_EndDate As Global.System.Data.DataColumn
        
        Private columnPROM_Live As Global.System.Data.DataColumn
        
        Private columnPROM_OrderByValue As Global.System.Data.DataColumn
        
        Private columnPROM_MaxQuantity As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.StringResolver.Lookup(-1389333248)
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
            Me.InitColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_EndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_Live
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_OrderByValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_MaxQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_MaxQuantity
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PromotionsRow
            Get
                Return CType(Me.Rows(index),PromotionsRow)
            End Get
        End Property
        
        Public Event PromotionsRowChanging As PromotionsRowChangeEventHandler
        
        Public Event PromotionsRowChanged As PromotionsRowChangeEventHandler
        
        Public Event PromotionsRowDeleting As PromotionsRowChangeEventHandler
        
        Public Event PromotionsRowDeleted As PromotionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPromotionsRow(ByVal row As PromotionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPromotionsRow(ByVal PROM_ID As Short, ByVal PROM_StartDate As Date, ByVal PROM_EndDate As Date, ByVal PROM_Live As Boolean, ByVal PROM_OrderByValue As Short, ByVal PROM_MaxQuantity As Byte) As PromotionsRow
            Dim rowPromotionsRow As PromotionsRow = CType(Me.NewRow,PromotionsRow)
            Dim columnValuesArray() As Object = New Object() {PROM_ID, PROM_StartDate, PROM_EndDate, PROM_Live, PROM_OrderByValue, PROM_MaxQuantity}
            rowPromotionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPromotionsRow)
            Return rowPromotionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PromotionsDataTable = CType(MyBase.Clone,PromotionsDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PromotionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me.columnPROM_ID = MyBase.Columns(Global.StringResolver.Lookup(-1389330152))
            Me.columnPROM_StartDate = MyBase.Columns(Global.StringResolver.Lookup(-1389306032))
            Me.columnPROM_EndDate = MyBase.Columns(Global.StringResolver.Lookup(-1389305923))
            Me.columnPROM_Live = MyBase.Columns(Global.StringResolver.Lookup(-1389306079))
            Me.columnPROM_OrderByValue = MyBase.Columns(Global.StringResolver.Lookup(-1389305944))
            Me.columnPROM_MaxQuantity = MyBase.Columns(Global.StringResolver.Lookup(-1389306007))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPROM_ID = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330152), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_ID)
            Me.columnPROM_StartDate = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389306032), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_StartDate)
            Me.columnPROM_EndDate = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389305923), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_EndDate)
            Me.columnPROM_Live = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389306079), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_Live)
            Me.columnPROM_OrderByValue = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389305944), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_OrderByValue)
            Me.columnPROM_MaxQuantity = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389306007), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_MaxQuantity)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPromotionsRow() As PromotionsRow
            Return CType(Me.NewRow,PromotionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PromotionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PromotionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PromotionsRowChanged(Me, New PromotionsRowChangeEvent(CType(e.Row,PromotionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PromotionsRowChanging(Me, New PromotionsRowChangeEvent(CType(e.Row,PromotionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PromotionsRowDeleted(Me, New PromotionsRowChangeEvent(CType(e.Row,PromotionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PromotionsRowDeleting(Me, New PromotionsRowChangeEvent(CType(e.Row,PromotionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePromotionsRow(ByVal row As PromotionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisPromotionsData = New kartrisPromotionsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringResolver.Lookup(-1389351528)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringResolver.Lookup(-1389351485)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringResolver.Lookup(-1389352397)
            attribute2.FixedValue = Global.StringResolver.Lookup(-1389333135)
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PromotionStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PromotionStringsRow)
        
        Private columnPS_ID As Global.System.Data.DataColumn
        
        Private columnPS_PartNo As Global.System.Data.DataColumn
        
        Private columnPS_Type As Global.System.Data.DataColumn
        
        Private columnPS_Item As Global.System.Data.DataColumn
        
        Private columnPS_Text As Global.System.Data.DataColumn
        
        Private columnPS_Order As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.StringResolver.Lookup(-1389333161)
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
            Me.InitColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_PartNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Order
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PromotionStringsRow
            Get
                Return CType(Me.Rows(index),PromotionStringsRow)
            End Get
        End Property
        
        Public Event PromotionStringsRowChanging As PromotionStringsRowChangeEventHandler
        
        Public Event PromotionStringsRowChanged As PromotionStringsRowChangeEventHandler
        
        Public Event PromotionStringsRowDeleting As PromotionStringsRowChangeEventHandler
        
        Public Event PromotionStringsRowDeleted As PromotionStringsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPromotionStringsRow(ByVal row As PromotionStringsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPromotionStringsRow(ByVal PS_ID As Byte, ByVal PS_PartNo As String, ByVal PS_Type As String, ByVal PS_Item As String, ByVal PS_Text As String, ByVal PS_Order As Byte) As PromotionStringsRow
            Dim rowPromotionStringsRow As PromotionStringsRow = CType(Me.NewRow,PromotionStringsRow)
            Dim columnValuesArray() As Object = New Object() {PS_ID, PS_PartNo, PS_Type, PS_Item, PS_Text, PS_Order}
            rowPromotionStringsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPromotionStringsRow)
            Return rowPromotionStringsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PromotionStringsDataTable = CType(MyBase.Clone,PromotionStringsDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PromotionStringsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me.columnPS_ID = MyBase.Columns(Global.StringResolver.Lookup(-1389330093))
            Me.columnPS_PartNo = MyBase.Columns(Global.StringResolver.Lookup(-1389357459))
            Me.columnPS_Type = MyBase.Columns(Global.StringResolver.Lookup(-1389357475))
            Me.columnPS_Item = MyBase.Columns(Global.StringResolver.Lookup(-1389357489))
            Me.columnPS_Text = MyBase.Columns(Global.StringResolver.Lookup(-1389330079))
            Me.columnPS_Order = MyBase.Columns(Global.StringResolver.Lookup(-1389333058))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPS_ID = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330093), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_ID)
            Me.columnPS_PartNo = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357459), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_PartNo)
            Me.columnPS_Type = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357475), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Type)
            Me.columnPS_Item = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357489), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Item)
            Me.columnPS_Text = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330079), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Text)
            Me.columnPS_Order = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389333058), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Order)
            Me.columnPS_ID.AllowDBNull = false
            Me.columnPS_PartNo.MaxLength = 1
            Me.columnPS_Type.MaxLength = 1
            Me.columnPS_Item.MaxLength = 1
            Me.columnPS_Text.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPromotionStringsRow() As PromotionStringsRow
            Return CType(Me.NewRow,PromotionStringsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PromotionStringsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PromotionStringsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PromotionStringsRowChanged(Me, New PromotionStringsRowChangeEvent(CType(e.Row,PromotionStringsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PromotionStringsRowChanging(Me, New PromotionStringsRowChangeEvent(CType(e.Row,PromotionStringsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PromotionStringsRowDeleted(Me, New PromotionStringsRowChangeEvent(CType(e.Row,PromotionStringsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PromotionStringsRowDeleting(Me, New PromotionStringsRowChangeEvent(CType(e.Row,PromotionStringsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePromotionStringsRow(ByVal row As PromotionStringsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisPromotionsData = New kartrisPromotionsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringResolver.Lookup(-1389351528)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringResolver.Lookup(-1389351485)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringResolver.Lookup(-1389352397)
            attribute2.FixedValue = Global.StringResolver.Lookup(-1389333071)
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PromotionPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PromotionPartsRow)
        
        Private columnPROM_ID As Global.System.Data.DataColumn
        
        Private columnPS_ID As Global.System.Data.DataColumn
        
        Private columnPS_PartNo As Global.System.Data.DataColumn
        
        Private columnPS_Text As Global.System.Data.DataColumn
        
        Private columnPP_ItemID As Global.System.Data.DataColumn
        
        Private columnPP_Value As Global.System.Data.DataColumn
        
        Private columnPS_Item As Global.System.Data.DataColumn
        
        Private columnPS_Type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.StringResolver.Lookup(-1389333103)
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
            Me.InitColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_PartNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PP_ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_ItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PP_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPP_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PS_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_Type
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PromotionPartsRow
            Get
                Return CType(Me.Rows(index),PromotionPartsRow)
            End Get
        End Property
        
        Public Event PromotionPartsRowChanging As PromotionPartsRowChangeEventHandler
        
        Public Event PromotionPartsRowChanged As PromotionPartsRowChangeEventHandler
        
        Public Event PromotionPartsRowDeleting As PromotionPartsRowChangeEventHandler
        
        Public Event PromotionPartsRowDeleted As PromotionPartsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPromotionPartsRow(ByVal row As PromotionPartsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPromotionPartsRow(ByVal PROM_ID As Integer, ByVal PS_ID As Byte, ByVal PS_PartNo As String, ByVal PS_Text As String, ByVal PP_ItemID As Integer, ByVal PP_Value As Single, ByVal PS_Item As String, ByVal PS_Type As String) As PromotionPartsRow
            Dim rowPromotionPartsRow As PromotionPartsRow = CType(Me.NewRow,PromotionPartsRow)
            Dim columnValuesArray() As Object = New Object() {PROM_ID, PS_ID, PS_PartNo, PS_Text, PP_ItemID, PP_Value, PS_Item, PS_Type}
            rowPromotionPartsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPromotionPartsRow)
            Return rowPromotionPartsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PromotionPartsDataTable = CType(MyBase.Clone,PromotionPartsDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PromotionPartsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me.columnPROM_ID = MyBase.Columns(Global.StringResolver.Lookup(-1389330152))
            Me.columnPS_ID = MyBase.Columns(Global.StringResolver.Lookup(-1389330093))
            Me.columnPS_PartNo = MyBase.Columns(Global.StringResolver.Lookup(-1389357459))
            Me.columnPS_Text = MyBase.Columns(Global.StringResolver.Lookup(-1389330079))
            Me.columnPP_ItemID = MyBase.Columns(Global.StringResolver.Lookup(-1389329994))
            Me.columnPP_Value = MyBase.Columns(Global.StringResolver.Lookup(-1389330105))
            Me.columnPS_Item = MyBase.Columns(Global.StringResolver.Lookup(-1389357489))
            Me.columnPS_Type = MyBase.Columns(Global.StringResolver.Lookup(-1389357475))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPROM_ID = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330152), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROM_ID)
            Me.columnPS_ID = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330093), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_ID)
            Me.columnPS_PartNo = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357459), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_PartNo)
            Me.columnPS_Text = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330079), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Text)
            Me.columnPP_ItemID = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389329994), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_ItemID)
            Me.columnPP_Value = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389330105), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_Value)
            Me.columnPS_Item = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357489), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Item)
            Me.columnPS_Type = New Global.System.Data.DataColumn(Global.StringResolver.Lookup(-1389357475), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_Type)
            Me.columnPROM_ID.AllowDBNull = false
            Me.columnPS_ID.AllowDBNull = false
            Me.columnPS_PartNo.MaxLength = 1
            Me.columnPS_Text.MaxLength = Integer.MaxValue
            Me.columnPP_ItemID.AllowDBNull = false
            Me.columnPS_Item.MaxLength = 1
            Me.columnPS_Type.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPromotionPartsRow() As PromotionPartsRow
            Return CType(Me.NewRow,PromotionPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PromotionPartsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PromotionPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PromotionPartsRowChanged(Me, New PromotionPartsRowChangeEvent(CType(e.Row,PromotionPartsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PromotionPartsRowChanging(Me, New PromotionPartsRowChangeEvent(CType(e.Row,PromotionPartsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PromotionPartsRowDeleted(Me, New PromotionPartsRowChangeEvent(CType(e.Row,PromotionPartsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PromotionPartsRowDeleting(Me, New PromotionPartsRowChangeEvent(CType(e.Row,PromotionPartsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePromotionPartsRow(ByVal row As PromotionPartsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisPromotionsData = New kartrisPromotionsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringResolver.Lookup(-1389351528)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringResolver.Lookup(-1389351485)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringResolver.Lookup(-1389352397)
            attribute2.FixedValue = Global.StringResolver.Lookup(-1389332998)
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
    '''Row class for PromotionsDataTable
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePromotions As PromotionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePromotions = CType(Me.Table,PromotionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333028), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333994), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333941), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333762), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_OrderByValue() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_OrderByValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333706), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_OrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_MaxQuantity() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePromotions.PROM_MaxQuantityColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333658), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotions.PROM_MaxQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_IDNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_IDNull()
            Me(Me.tablePromotions.PROM_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_StartDateNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_StartDateNull()
            Me(Me.tablePromotions.PROM_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_EndDateNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_EndDateNull()
            Me(Me.tablePromotions.PROM_EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_LiveNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_LiveNull()
            Me(Me.tablePromotions.PROM_LiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_OrderByValueNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_OrderByValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_OrderByValueNull()
            Me(Me.tablePromotions.PROM_OrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROM_MaxQuantityNull() As Boolean
            Return Me.IsNull(Me.tablePromotions.PROM_MaxQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROM_MaxQuantityNull()
            Me(Me.tablePromotions.PROM_MaxQuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for PromotionStringsDataTable
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionStringsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePromotionStrings As PromotionStringsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePromotionStrings = CType(Me.Table,PromotionStringsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_ID() As Byte
            Get
                Return CType(Me(Me.tablePromotionStrings.PS_IDColumn),Byte)
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionStrings.PS_PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333607), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionStrings.PS_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389333557), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Item() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionStrings.PS_ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334401), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionStrings.PS_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334349), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Order() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePromotionStrings.PS_OrderColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334297), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionStrings.PS_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_PartNoNull() As Boolean
            Return Me.IsNull(Me.tablePromotionStrings.PS_PartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_PartNoNull()
            Me(Me.tablePromotionStrings.PS_PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_TypeNull() As Boolean
            Return Me.IsNull(Me.tablePromotionStrings.PS_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_TypeNull()
            Me(Me.tablePromotionStrings.PS_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_ItemNull() As Boolean
            Return Me.IsNull(Me.tablePromotionStrings.PS_ItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_ItemNull()
            Me(Me.tablePromotionStrings.PS_ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_TextNull() As Boolean
            Return Me.IsNull(Me.tablePromotionStrings.PS_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_TextNull()
            Me(Me.tablePromotionStrings.PS_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_OrderNull() As Boolean
            Return Me.IsNull(Me.tablePromotionStrings.PS_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_OrderNull()
            Me(Me.tablePromotionStrings.PS_OrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for PromotionPartsDataTable
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionPartsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePromotionParts As PromotionPartsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePromotionParts = CType(Me.Table,PromotionPartsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROM_ID() As Integer
            Get
                Return CType(Me(Me.tablePromotionParts.PROM_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePromotionParts.PROM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_ID() As Byte
            Get
                Return CType(Me(Me.tablePromotionParts.PS_IDColumn),Byte)
            End Get
            Set
                Me(Me.tablePromotionParts.PS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionParts.PS_PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334248), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionParts.PS_PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionParts.PS_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334196), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionParts.PS_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP_ItemID() As Integer
            Get
                Return CType(Me(Me.tablePromotionParts.PP_ItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePromotionParts.PP_ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PP_Value() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePromotionParts.PP_ValueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389334142), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionParts.PP_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Item() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionParts.PS_ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389330887), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionParts.PS_ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PS_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePromotionParts.PS_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringResolver.Lookup(-1389330833), e)
                End Try
            End Get
            Set
                Me(Me.tablePromotionParts.PS_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_PartNoNull() As Boolean
            Return Me.IsNull(Me.tablePromotionParts.PS_PartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_PartNoNull()
            Me(Me.tablePromotionParts.PS_PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_TextNull() As Boolean
            Return Me.IsNull(Me.tablePromotionParts.PS_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_TextNull()
            Me(Me.tablePromotionParts.PS_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPP_ValueNull() As Boolean
            Return Me.IsNull(Me.tablePromotionParts.PP_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPP_ValueNull()
            Me(Me.tablePromotionParts.PP_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_ItemNull() As Boolean
            Return Me.IsNull(Me.tablePromotionParts.PS_ItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_ItemNull()
            Me(Me.tablePromotionParts.PS_ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPS_TypeNull() As Boolean
            Return Me.IsNull(Me.tablePromotionParts.PS_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPS_TypeNull()
            Me(Me.tablePromotionParts.PS_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PromotionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PromotionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PromotionsRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionStringsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PromotionStringsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PromotionStringsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PromotionStringsRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PromotionPartsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PromotionPartsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PromotionPartsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PromotionPartsRow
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
