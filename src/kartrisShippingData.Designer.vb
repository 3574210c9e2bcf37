Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisShippingData"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class kartrisShippingData
    Inherits Global.System.Data.DataSet
    
    Private _shippingMethodsTable As ShippingMethodsDataTable
    
    Private _shippingRatesTable As ShippingRatesDataTable
    
    Private _shippingZonesTable As ShippingZonesDataTable
    
    Private _destinationsTable As DestinationsDataTable
    
    Private _shippingMethodsRatesTable As ShippingMethodsRatesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitializeTables
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.BindTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("ShippingMethods")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingMethodsDataTable(ds.Tables("ShippingMethods")))
            End If
            If (Not (ds.Tables("ShippingRates")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingRatesDataTable(ds.Tables("ShippingRates")))
            End If
            If (Not (ds.Tables("ShippingZones")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingZonesDataTable(ds.Tables("ShippingZones")))
            End If
            If (Not (ds.Tables("Destinations")) Is Nothing) Then
                MyBase.Tables.Add(New DestinationsDataTable(ds.Tables("Destinations")))
            End If
            If (Not (ds.Tables("ShippingMethodsRates")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingMethodsRatesDataTable(ds.Tables("ShippingMethodsRates")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTables
        Else
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            Me.ReadXmlSchema(schemaReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingMethods() As ShippingMethodsDataTable
        Get
            Return Me._shippingMethodsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingRates() As ShippingRatesDataTable
        Get
            Return Me._shippingRatesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingZones() As ShippingZonesDataTable
        Get
            Return Me._shippingZonesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Destinations() As DestinationsDataTable
        Get
            Return Me._destinationsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShippingMethodsRates() As ShippingMethodsRatesDataTable
        Get
            Return Me._shippingMethodsRatesTable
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
        Me.InitializeTables
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisShippingData = CType(MyBase.Clone,kartrisShippingData)
        cln.BindTables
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
            If (Not (ds.Tables("ShippingMethods")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingMethodsDataTable(ds.Tables("ShippingMethods")))
            End If
            If (Not (ds.Tables("ShippingRates")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingRatesDataTable(ds.Tables("ShippingRates")))
            End If
            If (Not (ds.Tables("ShippingZones")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingZonesDataTable(ds.Tables("ShippingZones")))
            End If
            If (Not (ds.Tables("Destinations")) Is Nothing) Then
                MyBase.Tables.Add(New DestinationsDataTable(ds.Tables("Destinations")))
            End If
            If (Not (ds.Tables("ShippingMethodsRates")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingMethodsRatesDataTable(ds.Tables("ShippingMethodsRates")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTables
        Else
            Me.ReadXml(reader)
            Me.BindTables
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
    Friend Overloads Sub BindTables()
        Me.BindTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub BindTables(ByVal initTable As Boolean)
        Me._shippingMethodsTable = CType(MyBase.Tables("ShippingMethods"),ShippingMethodsDataTable)
        If (initTable = true) Then
            If (Not (Me._shippingMethodsTable) Is Nothing) Then
                Me._shippingMethodsTable.InitVars
            End If
        End If
        Me._shippingRatesTable = CType(MyBase.Tables("ShippingRates"),ShippingRatesDataTable)
        If (initTable = true) Then
            If (Not (Me._shippingRatesTable) Is Nothing) Then
                Me._shippingRatesTable.InitVars
            End If
        End If
        Me._shippingZonesTable = CType(MyBase.Tables("ShippingZones"),ShippingZonesDataTable)
        If (initTable = true) Then
            If (Not (Me._shippingZonesTable) Is Nothing) Then
                Me._shippingZonesTable.InitVars
            End If
        End If
        Me._destinationsTable = CType(MyBase.Tables("Destinations"),DestinationsDataTable)
        If (initTable = true) Then
            If (Not (Me._destinationsTable) Is Nothing) Then
                Me._destinationsTable.InitVars
            End If
        End If
        Me._shippingMethodsRatesTable = CType(MyBase.Tables("ShippingMethodsRates"),ShippingMethodsRatesDataTable)
        If (initTable = true) Then
            If (Not (Me._shippingMethodsRatesTable) Is Nothing) Then
                Me._shippingMethodsRatesTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeTables()
        Me.DataSetName = "kartrisShippingData"
        Me.Prefix = ""
        Me.Namespace = "http://www.kartris.com/XMLSchemas/KartrisShippingDataSchema.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._shippingMethodsTable = New ShippingMethodsDataTable()
        MyBase.Tables.Add(Me._shippingMethodsTable)
        Me._shippingRatesTable = New ShippingRatesDataTable()
        MyBase.Tables.Add(Me._shippingRatesTable)
        Me._shippingZonesTable = New ShippingZonesDataTable()
        MyBase.Tables.Add(Me._shippingZonesTable)
        Me._destinationsTable = New DestinationsDataTable()
        MyBase.Tables.Add(Me._destinationsTable)
        Me._shippingMethodsRatesTable = New ShippingMethodsRatesDataTable()
        MyBase.Tables.Add(Me._shippingMethodsRatesTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function AlwaysFalseA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function AlwaysFalseB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function AlwaysFalseC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function AlwaysFalseD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function AlwaysFalseE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub OnCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.BindTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisShippingData = New kartrisShippingData()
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DestinationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DestinationsRow)
        
        Private _dIdColumn As Global.System.Data.DataColumn
        
        Private _langIdColumn As Global.System.Data.DataColumn
        
        Private _dNameColumn As Global.System.Data.DataColumn
        
        Private _dShippingZoneIdColumn As Global.System.Data.DataColumn
        
        Private _dTaxColumn As Global.System.Data.DataColumn
        
        Private _dIsoCodeColumn As Global.System.Data.DataColumn
        
        Private _dIsoCode3LetterColumn As Global.System.Data.DataColumn
        
        Private _dIsoCodeNumericColumn As Global.System.Data.DataColumn
        
        Private _dLiveColumn As Global.System.Data.DataColumn
        
        Private _dRegionColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Destinations"
            Me.BeginInit
            Me.InitColumns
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
        Public ReadOnly Property D_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ShippingZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dShippingZoneIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dTaxColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ISOCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dIsoCodeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ISOCode3LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dIsoCode3LetterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ISOCodeNumericColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dIsoCodeNumericColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dLiveColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dRegionColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DestinationsRow
            Get
                Return CType(Me.Rows(index),DestinationsRow)
            End Get
        End Property
        
        Public Event DestinationsRowChanging As DestinationsRowChangeEventHandler
        
    End Class
    
End Class
