Option Strict Off
Option Explicit On

<Global.System.Serializable()> _
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
<Global.System.ComponentModel.ToolboxItem(True)> _
<Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")> _
<Global.System.Xml.Serialization.XmlRootAttribute("kartrisProductsData")> _
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class kartrisProductsData
    Inherits Global.System.Data.DataSet

    Private tableProducts As ProductsDataTable

    Private tableProductName As ProductNameDataTable

    Private tableProductCategoryLink As ProductCategoryLinkDataTable

    Private tableRelatedProducts As RelatedProductsDataTable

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
            Me.BindTables(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("ProductName")) Is Nothing) Then
                MyBase.Tables.Add(New ProductNameDataTable(ds.Tables("ProductName")))
            End If
            If (Not (ds.Tables("ProductCategoryLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductCategoryLinkDataTable(ds.Tables("ProductCategoryLink")))
            End If
            If (Not (ds.Tables("RelatedProducts")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedProductsDataTable(ds.Tables("RelatedProducts")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProductName() As ProductNameDataTable
        Get
            Return Me.tableProductName
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProductCategoryLink() As ProductCategoryLinkDataTable
        Get
            Return Me.tableProductCategoryLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RelatedProducts() As RelatedProductsDataTable
        Get
            Return Me.tableRelatedProducts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.BrowsableAttribute(True)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisProductsData = CType(MyBase.Clone, kartrisProductsData)
        cln.BindTables()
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
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("ProductName")) Is Nothing) Then
                MyBase.Tables.Add(New ProductNameDataTable(ds.Tables("ProductName")))
            End If
            If (Not (ds.Tables("ProductCategoryLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductCategoryLinkDataTable(ds.Tables("ProductCategoryLink")))
            End If
            If (Not (ds.Tables("RelatedProducts")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedProductsDataTable(ds.Tables("RelatedProducts")))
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
            Me.ReadXml(reader)
            Me.BindTables()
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
    Friend Overloads Sub BindTables()
        Me.BindTables(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub BindTables(ByVal initTable As Boolean)
        Me.tableProducts = CType(MyBase.Tables("Products"), ProductsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.BindProductsColumns()
            End If
        End If
        Me.tableProductName = CType(MyBase.Tables("ProductName"), ProductNameDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProductName) Is Nothing) Then
                Me.tableProductName.BindProductNameColumns()
            End If
        End If
        Me.tableProductCategoryLink = CType(MyBase.Tables("ProductCategoryLink"), ProductCategoryLinkDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProductCategoryLink) Is Nothing) Then
                Me.tableProductCategoryLink.BindProductCategoryLinkColumns()
            End If
        End If
        Me.tableRelatedProducts = CType(MyBase.Tables("RelatedProducts"), RelatedProductsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRelatedProducts) Is Nothing) Then
                Me.tableRelatedProducts.BindRelatedProductsColumns()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "kartrisProductsData"
        Me.Prefix = ""
        Me.Namespace = "http://www.garveren.net"
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProducts = New ProductsDataTable()
        MyBase.Tables.Add(Me.tableProducts)
        Me.tableProductName = New ProductNameDataTable()
        MyBase.Tables.Add(Me.tableProductName)
        Me.tableProductCategoryLink = New ProductCategoryLinkDataTable()
        MyBase.Tables.Add(Me.tableProductCategoryLink)
        Me.tableRelatedProducts = New RelatedProductsDataTable()
        MyBase.Tables.Add(Me.tableRelatedProducts)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProducts() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProductName() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProductCategoryLink() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRelatedProducts() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.BindTables()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisProductsData = New kartrisProductsData()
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

    Public Delegate Sub ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRowChangeEvent)

    Public Delegate Sub ProductNameRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductNameRowChangeEvent)

    Public Delegate Sub ProductCategoryLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductCategoryLinkRowChangeEvent)

    Public Delegate Sub RelatedProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As RelatedProductsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable()> _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductsRow)

        Private columnP_ID As Global.System.Data.DataColumn

        Private columnP_OrderVersionsBy As Global.System.Data.DataColumn

        Private columnP_VersionDisplayType As Global.System.Data.DataColumn

        Private columnP_Type As Global.System.Data.DataColumn

        Private columnMinPrice As Global.System.Data.DataColumn

        Private columnP_Name As Global.System.Data.DataColumn

        Private columnP_Desc As Global.System.Data.DataColumn

        Private columnP_StrapLine As Global.System.Data.DataColumn

        Private columnP_Featured As Global.System.Data.DataColumn

        Private columnMinTax As Global.System.Data.DataColumn

        Private columnP_VersionsSortDirection As Global.System.Data.DataColumn

        Private columnP_Reviews As Global.System.Data.DataColumn

        Private columnP_PageTitle As Global.System.Data.DataColumn

        Private columnP_CustomerGroupID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Products"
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
            Me.BindProductsColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OrderVersionsByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OrderVersionsBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_VersionDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_VersionDisplayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MinPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_StrapLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_StrapLine
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_FeaturedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Featured
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MinTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_VersionsSortDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_VersionsSortDirection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_ReviewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Reviews
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_PageTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_PageTitle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_CustomerGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductsRow
            Get
                Return CType(Me.Rows(index), ProductsRow)
            End Get
        End Property

        Public Event ProductsRowChanging As ProductsRowChangeEventHandler

        Public Event ProductsRowChanged As ProductsRowChangeEventHandler

        Public Event ProductsRowDeleting As ProductsRowChangeEventHandler

        Public Event ProductsRowDeleted As ProductsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddProductsRow(ByVal row As ProductsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddProductsRow(ByVal P_ID As Integer, ByVal P_OrderVersionsBy As String, ByVal P_VersionDisplayType As String, ByVal P_Type As String, ByVal MinPrice As Single, ByVal P_Name As String, ByVal P_Desc As String, ByVal P_StrapLine As String, ByVal P_Featured As Byte, ByVal MinTax As Single, ByVal P_VersionsSortDirection As String, ByVal P_Reviews As String, ByVal P_PageTitle As String, ByVal P_CustomerGroupID As Short) As ProductsRow
            Dim rowProductsRow As ProductsRow = CType(Me.NewRow, ProductsRow)
            Dim columnValuesArray() As Object = New Object() {P_ID, P_OrderVersionsBy, P_VersionDisplayType, P_Type, MinPrice, P_Name, P_Desc, P_StrapLine, P_Featured, MinTax, P_VersionsSortDirection, P_Reviews, P_PageTitle, P_CustomerGroupID}
            rowProductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductsRow)
            Return rowProductsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductsDataTable = CType(MyBase.Clone, ProductsDataTable)
            cln.BindProductsColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub BindProductsColumns()
            Me.columnP_ID = MyBase.Columns("P_ID")
            Me.columnP_OrderVersionsBy = MyBase.Columns("P_OrderVersionsBy")
            Me.columnP_VersionDisplayType = MyBase.Columns("P_VersionDisplayType")
            Me.columnP_Type = MyBase.Columns("P_Type")
            Me.columnMinPrice = MyBase.Columns("MinPrice")
            Me.columnP_Name = MyBase.Columns("P_Name")
            Me.columnP_Desc = MyBase.Columns("P_Desc")
            Me.columnP_StrapLine = MyBase.Columns("P_StrapLine")
            Me.columnP_Featured = MyBase.Columns("P_Featured")
            Me.columnMinTax = MyBase.Columns("MinTax")
            Me.columnP_VersionsSortDirection = MyBase.Columns("P_VersionsSortDirection")
            Me.columnP_Reviews = MyBase.Columns("P_Reviews")
            Me.columnP_PageTitle = MyBase.Columns("P_PageTitle")
            Me.columnP_CustomerGroupID = MyBase.Columns("P_CustomerGroupID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnP_ID = New Global.System.Data.DataColumn("P_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ID)
            Me.columnP_OrderVersionsBy = New Global.System.Data.DataColumn("P_OrderVersionsBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OrderVersionsBy)
            Me.columnP_VersionDisplayType = New Global.System.Data.DataColumn("P_VersionDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_VersionDisplayType)
            Me.columnP_Type = New Global.System.Data.DataColumn("P_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Type)
            Me.columnMinPrice = New Global.System.Data.DataColumn("MinPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinPrice)
            Me.columnP_Name = New Global.System.Data.DataColumn("P_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Name)
            Me.columnP_Desc = New Global.System.Data.DataColumn("P_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Desc)
            Me.columnP_StrapLine = New Global.System.Data.DataColumn("P_StrapLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_StrapLine)
            Me.columnP_Featured = New Global.System.Data.DataColumn("P_Featured", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Featured)
            Me.columnMinTax = New Global.System.Data.DataColumn("MinTax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTax)
            Me.columnP_VersionsSortDirection = New Global.System.Data.DataColumn("P_VersionsSortDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_VersionsSortDirection)
            Me.columnP_Reviews = New Global.System.Data.DataColumn("P_Reviews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Reviews)
            Me.columnP_PageTitle = New Global.System.Data.DataColumn("P_PageTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_PageTitle)
            Me.columnP_CustomerGroupID = New Global.System.Data.DataColumn("P_CustomerGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_CustomerGroupID)
            Me.columnP_OrderVersionsBy.MaxLength = 50
            Me.columnP_VersionDisplayType.MaxLength = 1
            Me.columnP_Type.MaxLength = 1
            Me.columnP_Name.MaxLength = 2147483647
            Me.columnP_Desc.MaxLength = 2147483647
            Me.columnP_StrapLine.MaxLength = 2147483647
            Me.columnP_VersionsSortDirection.MaxLength = 1
            Me.columnP_Reviews.MaxLength = 1
            Me.columnP_PageTitle.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewProductsRow() As ProductsRow
            Return CType(Me.NewRow, ProductsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductsRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductsRowChanged(Me, New ProductsRowChangeEvent(CType(e.Row, ProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductsRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductsRowChanging(Me, New ProductsRowChangeEvent(CType(e.Row, ProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductsRowDeleted(Me, New ProductsRowChangeEvent(CType(e.Row, ProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductsRowDeleting(Me, New ProductsRowChangeEvent(CType(e.Row, ProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveProductsRow(ByVal row As ProductsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisProductsData = New kartrisProductsData()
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
            attribute2.FixedValue = "ProductsDataTable"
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductsRow
        Inherits Global.System.Data.DataRow

        Private tableProducts As ProductsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProducts = CType(Me.Table, ProductsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_ID' in de tabel 'Products' niet omzetten in een Int" & _
                            "egerwaarde.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProducts.P_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OrderVersionsBy() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_OrderVersionsByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_OrderVersionsBy' in de tabel 'Products' niet omzetten " & _
                            "in een String waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_OrderVersionsByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_VersionDisplayType() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_VersionDisplayTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_VersionDisplayType' in de tabel 'Products' niet omzette" & _
                            "n in een String waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_VersionDisplayTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Type' in de tabel 'Products' niet omzetten in een Str" & _
                            "ing waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MinPrice() As Single
            Get
                Try
                    Return CType(Me(Me.tableProducts.MinPriceColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'MinPrice' in de tabel 'Products' niet omzetten in een Si" & _
                            "ngle waarde.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableProducts.MinPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Name' in de tabel 'Products' niet omzetten in een Str" & _
                            "ing waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Desc' in de tabel 'Products' niet omzetten in een Str" & _
                            "ing waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_StrapLine() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_StrapLineColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_StrapLine' in de tabel 'Products' niet omzetten in ee" & _
                            "n String waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_StrapLineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Featured() As Byte
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_FeaturedColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Featured' in de tabel 'Products' niet omzetten in een " & _
                            "Byte waarde.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableProducts.P_FeaturedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MinTax() As Single
            Get
                Try
                    Return CType(Me(Me.tableProducts.MinTaxColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'MinTax' in de tabel 'Products' niet omzetten in een Sing" & _
                            "le waarde.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableProducts.MinTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_VersionsSortDirection() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_VersionsSortDirectionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_VersionsSortDirection' in de tabel 'Products' niet omze" & _
                            "tten in een String waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_VersionsSortDirectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Reviews() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_ReviewsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Reviews' in de tabel 'Products' niet omzetten in een S" & _
                            "tring waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_ReviewsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_PageTitle() As String
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_PageTitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_PageTitle' in de tabel 'Products' niet omzetten in een " & _
                            "String waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProducts.P_PageTitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_CustomerGroupID() As Short
            Get
                Try
                    Return CType(Me(Me.tableProducts.P_CustomerGroupIDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_CustomerGroupID' in de tabel 'Products' niet omzetten i" & _
                            "n een Short waarde.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableProducts.P_CustomerGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_IDNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_IDNull()
            Me(Me.tableProducts.P_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OrderVersionsByNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_OrderVersionsByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OrderVersionsByNull()
            Me(Me.tableProducts.P_OrderVersionsByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_VersionDisplayTypeNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_VersionDisplayTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_VersionDisplayTypeNull()
            Me(Me.tableProducts.P_VersionDisplayTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_TypeNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_TypeNull()
            Me(Me.tableProducts.P_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMinPriceNull() As Boolean
            Return Me.IsNull(Me.tableProducts.MinPriceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMinPriceNull()
            Me(Me.tableProducts.MinPriceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_NameNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_NameNull()
            Me(Me.tableProducts.P_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_DescNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_DescNull()
            Me(Me.tableProducts.P_DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_StrapLineNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_StrapLineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_StrapLineNull()
            Me(Me.tableProducts.P_StrapLineColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_FeaturedNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_FeaturedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_FeaturedNull()
            Me(Me.tableProducts.P_FeaturedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMinTaxNull() As Boolean
            Return Me.IsNull(Me.tableProducts.MinTaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMinTaxNull()
            Me(Me.tableProducts.MinTaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_VersionsSortDirectionNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_VersionsSortDirectionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_VersionsSortDirectionNull()
            Me(Me.tableProducts.P_VersionsSortDirectionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_ReviewsNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_ReviewsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_ReviewsNull()
            Me(Me.tableProducts.P_ReviewsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_PageTitleNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_PageTitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_PageTitleNull()
            Me(Me.tableProducts.P_PageTitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_CustomerGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableProducts.P_CustomerGroupIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_CustomerGroupIDNull()
            Me(Me.tableProducts.P_CustomerGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProductsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ProductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ProductsRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable()> _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ProductNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductNameRow)

        Private columnP_Name As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ProductName"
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
            Me.BindProductNameColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductNameRow
            Get
                Return CType(Me.Rows(index), ProductNameRow)
            End Get
        End Property

        Public Event ProductNameRowChanging As ProductNameRowChangeEventHandler

        Public Event ProductNameRowChanged As ProductNameRowChangeEventHandler

        Public Event ProductNameRowDeleting As ProductNameRowChangeEventHandler

        Public Event ProductNameRowDeleted As ProductNameRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddProductNameRow(ByVal row As ProductNameRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddProductNameRow(ByVal P_Name As String) As ProductNameRow
            Dim rowProductNameRow As ProductNameRow = CType(Me.NewRow, ProductNameRow)
            Dim columnValuesArray() As Object = New Object() {P_Name}
            rowProductNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductNameRow)
            Return rowProductNameRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductNameDataTable = CType(MyBase.Clone, ProductNameDataTable)
            cln.BindProductNameColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductNameDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub BindProductNameColumns()
            Me.columnP_Name = MyBase.Columns("P_Name")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnP_Name = New Global.System.Data.DataColumn("P_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Name)
            Me.columnP_Name.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewProductNameRow() As ProductNameRow
            Return CType(Me.NewRow, ProductNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductNameRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductNameRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductNameRowChanged(Me, New ProductNameRowChangeEvent(CType(e.Row, ProductNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductNameRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductNameRowChanging(Me, New ProductNameRowChangeEvent(CType(e.Row, ProductNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductNameRowDeleted(Me, New ProductNameRowChangeEvent(CType(e.Row, ProductNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductNameRowDeleting(Me, New ProductNameRowChangeEvent(CType(e.Row, ProductNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveProductNameRow(ByVal row As ProductNameRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisProductsData = New kartrisProductsData()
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
            attribute2.FixedValue = "ProductNameDataTable"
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductNameRow
        Inherits Global.System.Data.DataRow

        Private tableProductName As ProductNameDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductName = CType(Me.Table, ProductNameDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableProductName.P_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'P_Name' in de tabel 'ProductName' niet omzetten in een S" & _
                            "tring waarde.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProductName.P_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_NameNull() As Boolean
            Return Me.IsNull(Me.tableProductName.P_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_NameNull()
            Me(Me.tableProductName.P_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductNameRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProductNameRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ProductNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ProductNameRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable()> _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ProductCategoryLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductCategoryLinkRow)

        Private columnPCAT_ProductID As Global.System.Data.DataColumn

        Private columnPCAT_CategoryID As Global.System.Data.DataColumn

        Private columnPCAT_OrderNo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ProductCategoryLink"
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
            Me.BindProductCategoryLinkColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PCAT_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PCAT_CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_CategoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PCAT_OrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCAT_OrderNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductCategoryLinkRow
            Get
                Return CType(Me.Rows(index), ProductCategoryLinkRow)
            End Get
        End Property

        Public Event ProductCategoryLinkRowChanging As ProductCategoryLinkRowChangeEventHandler

        Public Event ProductCategoryLinkRowChanged As ProductCategoryLinkRowChangeEventHandler

        Public Event ProductCategoryLinkRowDeleting As ProductCategoryLinkRowChangeEventHandler

        Public Event ProductCategoryLinkRowDeleted As ProductCategoryLinkRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddProductCategoryLinkRow(ByVal row As ProductCategoryLinkRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddProductCategoryLinkRow(ByVal PCAT_ProductID As Integer, ByVal PCAT_CategoryID As Integer, ByVal PCAT_OrderNo As Short) As ProductCategoryLinkRow
            Dim rowProductCategoryLinkRow As ProductCategoryLinkRow = CType(Me.NewRow, ProductCategoryLinkRow)
            Dim columnValuesArray() As Object = New Object() {PCAT_ProductID, PCAT_CategoryID, PCAT_OrderNo}
            rowProductCategoryLinkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductCategoryLinkRow)
            Return rowProductCategoryLinkRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductCategoryLinkDataTable = CType(MyBase.Clone, ProductCategoryLinkDataTable)
            cln.BindProductCategoryLinkColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductCategoryLinkDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub BindProductCategoryLinkColumns()
            Me.columnPCAT_ProductID = MyBase.Columns("PCAT_ProductID")
            Me.columnPCAT_CategoryID = MyBase.Columns("PCAT_CategoryID")
            Me.columnPCAT_OrderNo = MyBase.Columns("PCAT_OrderNo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnPCAT_ProductID = New Global.System.Data.DataColumn("PCAT_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_ProductID)
            Me.columnPCAT_CategoryID = New Global.System.Data.DataColumn("PCAT_CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_CategoryID)
            Me.columnPCAT_OrderNo = New Global.System.Data.DataColumn("PCAT_OrderNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCAT_OrderNo)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewProductCategoryLinkRow() As ProductCategoryLinkRow
            Return CType(Me.NewRow, ProductCategoryLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductCategoryLinkRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductCategoryLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductCategoryLinkRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductCategoryLinkRowChanged(Me, New ProductCategoryLinkRowChangeEvent(CType(e.Row, ProductCategoryLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductCategoryLinkRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductCategoryLinkRowChanging(Me, New ProductCategoryLinkRowChangeEvent(CType(e.Row, ProductCategoryLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductCategoryLinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductCategoryLinkRowDeleted(Me, New ProductCategoryLinkRowChangeEvent(CType(e.Row, ProductCategoryLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductCategoryLinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductCategoryLinkRowDeleting(Me, New ProductCategoryLinkRowChangeEvent(CType(e.Row, ProductCategoryLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveProductCategoryLinkRow(ByVal row As ProductCategoryLinkRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisProductsData = New kartrisProductsData()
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
            attribute2.FixedValue = "ProductCategoryLinkDataTable"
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductCategoryLinkRow
        Inherits Global.System.Data.DataRow

        Private tableProductCategoryLink As ProductCategoryLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductCategoryLink = CType(Me.Table, ProductCategoryLinkDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCAT_ProductID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProductCategoryLink.PCAT_ProductIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'PCAT_ProductID' in de tabel 'ProductCategoryLink' niet o" & _
                            "mzetten in een Int" & _
                            "egerwaarde.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProductCategoryLink.PCAT_ProductIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCAT_CategoryID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProductCategoryLink.PCAT_CategoryIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'PCAT_CategoryID' in de tabel 'ProductCategoryLink' niet " & _
                            "omzetten in een Int" & _
                            "egerwaarde.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProductCategoryLink.PCAT_CategoryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCAT_OrderNo() As Short
            Get
                Try
                    Return CType(Me(Me.tableProductCategoryLink.PCAT_OrderNoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'PCAT_OrderNo' in de tabel 'ProductCategoryLink' niet om" & _
                            "zetten in een Short waarde.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableProductCategoryLink.PCAT_OrderNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCAT_ProductIDNull() As Boolean
            Return Me.IsNull(Me.tableProductCategoryLink.PCAT_ProductIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCAT_ProductIDNull()
            Me(Me.tableProductCategoryLink.PCAT_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCAT_CategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableProductCategoryLink.PCAT_CategoryIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCAT_CategoryIDNull()
            Me(Me.tableProductCategoryLink.PCAT_CategoryIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCAT_OrderNoNull() As Boolean
            Return Me.IsNull(Me.tableProductCategoryLink.PCAT_OrderNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCAT_OrderNoNull()
            Me(Me.tableProductCategoryLink.PCAT_OrderNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductCategoryLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProductCategoryLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ProductCategoryLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ProductCategoryLinkRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable()> _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class RelatedProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelatedProductsRow)

        Private columnRP_ParentID As Global.System.Data.DataColumn

        Private columnRP_ChildID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "RelatedProducts"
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
            Me.BindRelatedProductsColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RP_ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRP_ParentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RP_ChildIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRP_ChildID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RelatedProductsRow
            Get
                Return CType(Me.Rows(index), RelatedProductsRow)
            End Get
        End Property

        Public Event RelatedProductsRowChanging As RelatedProductsRowChangeEventHandler

        Public Event RelatedProductsRowChanged As RelatedProductsRowChangeEventHandler

        Public Event RelatedProductsRowDeleting As RelatedProductsRowChangeEventHandler

        Public Event RelatedProductsRowDeleted As RelatedProductsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRelatedProductsRow(ByVal row As RelatedProductsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRelatedProductsRow(ByVal RP_ParentID As Integer, ByVal RP_ChildID As Integer) As RelatedProductsRow
            Dim rowRelatedProductsRow As RelatedProductsRow = CType(Me.NewRow, RelatedProductsRow)
            Dim columnValuesArray() As Object = New Object() {RP_ParentID, RP_ChildID}
            rowRelatedProductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelatedProductsRow)
            Return rowRelatedProductsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelatedProductsDataTable = CType(MyBase.Clone, RelatedProductsDataTable)
            cln.BindRelatedProductsColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelatedProductsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub BindRelatedProductsColumns()
            Me.columnRP_ParentID = MyBase.Columns("RP_ParentID")
            Me.columnRP_ChildID = MyBase.Columns("RP_ChildID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnRP_ParentID = New Global.System.Data.DataColumn("RP_ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ParentID)
            Me.columnRP_ChildID = New Global.System.Data.DataColumn("RP_ChildID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRP_ChildID)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRelatedProductsRow() As RelatedProductsRow
            Return CType(Me.NewRow, RelatedProductsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelatedProductsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelatedProductsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RelatedProductsRowChangedEvent) Is Nothing) Then
                RaiseEvent RelatedProductsRowChanged(Me, New RelatedProductsRowChangeEvent(CType(e.Row, RelatedProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RelatedProductsRowChangingEvent) Is Nothing) Then
                RaiseEvent RelatedProductsRowChanging(Me, New RelatedProductsRowChangeEvent(CType(e.Row, RelatedProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RelatedProductsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RelatedProductsRowDeleted(Me, New RelatedProductsRowChangeEvent(CType(e.Row, RelatedProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RelatedProductsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RelatedProductsRowDeleting(Me, New RelatedProductsRowChangeEvent(CType(e.Row, RelatedProductsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRelatedProductsRow(ByVal row As RelatedProductsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisProductsData = New kartrisProductsData()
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
            attribute2.FixedValue = "RelatedProductsDataTable"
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class RelatedProductsRow
        Inherits Global.System.Data.DataRow

        Private tableRelatedProducts As RelatedProductsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelatedProducts = CType(Me.Table, RelatedProductsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RP_ParentID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRelatedProducts.RP_ParentIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'RP_ParentID' in de tabel 'RelatedProducts' niet omzetten" & _
                            " in een Int" & _
                            "egerwaarde.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableRelatedProducts.RP_ParentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RP_ChildID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRelatedProducts.RP_ChildIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Kan de waarde in de kolom 'RP_ChildID' in de tabel 'RelatedProducts' niet omzetten i" & _
                            "n een Int" & _
                            "egerwaarde.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableRelatedProducts.RP_ChildIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRP_ParentIDNull() As Boolean
            Return Me.IsNull(Me.tableRelatedProducts.RP_ParentIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRP_ParentIDNull()
            Me(Me.tableRelatedProducts.RP_ParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRP_ChildIDNull() As Boolean
            Return Me.IsNull(Me.tableRelatedProducts.RP_ChildIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRP_ChildIDNull()
            Me(Me.tableRelatedProducts.RP_ChildIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class RelatedProductsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RelatedProductsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As RelatedProductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As RelatedProductsRow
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
