Option Strict Off
Option Explicit On

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisOptionsData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class kartrisOptionsData
    Inherits Global.System.Data.DataSet

    Private m_spKartrisOptionGroups_Get As _spKartrisOptionGroups_GetDataTable

    Private tableOptions As OptionsDataTable

    Private tableProductOptionGroupLink As ProductOptionGroupLinkDataTable

    Private tableProductOptionLink As ProductOptionLinkDataTable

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
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("_spKartrisOptionGroups_Get")) Is Nothing) Then
                MyBase.Tables.Add(New _spKartrisOptionGroups_GetDataTable(ds.Tables("_spKartrisOptionGroups_Get")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("ProductOptionGroupLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductOptionGroupLinkDataTable(ds.Tables("ProductOptionGroupLink")))
            End If
            If (Not (ds.Tables("ProductOptionLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductOptionLinkDataTable(ds.Tables("ProductOptionLink")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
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
    Public ReadOnly Property _spKartrisOptionGroups_Get() As _spKartrisOptionGroups_GetDataTable
        Get
            Return Me.m_spKartrisOptionGroups_Get
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Options() As OptionsDataTable
        Get
            Return Me.tableOptions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProductOptionGroupLink() As ProductOptionGroupLinkDataTable
        Get
            Return Me.tableProductOptionGroupLink
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProductOptionLink() As ProductOptionLinkDataTable
        Get
            Return Me.tableProductOptionLink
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As kartrisOptionsData = CType(MyBase.Clone, kartrisOptionsData)
        cln.InitVars()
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
            If (Not (ds.Tables("_spKartrisOptionGroups_Get")) Is Nothing) Then
                MyBase.Tables.Add(New _spKartrisOptionGroups_GetDataTable(ds.Tables("_spKartrisOptionGroups_Get")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("ProductOptionGroupLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductOptionGroupLinkDataTable(ds.Tables("ProductOptionGroupLink")))
            End If
            If (Not (ds.Tables("ProductOptionLink")) Is Nothing) Then
                MyBase.Tables.Add(New ProductOptionLinkDataTable(ds.Tables("ProductOptionLink")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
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
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.m_spKartrisOptionGroups_Get = CType(MyBase.Tables("_spKartrisOptionGroups_Get"), _spKartrisOptionGroups_GetDataTable)
        If (initTable = True) Then
            If (Not (Me.m_spKartrisOptionGroups_Get) Is Nothing) Then
                Me.m_spKartrisOptionGroups_Get.InitColumns()
            End If
        End If
        Me.tableOptions = CType(MyBase.Tables("Options"), OptionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOptions) Is Nothing) Then
                Me.tableOptions.InitColumns()
            End If
        End If
        Me.tableProductOptionGroupLink = CType(MyBase.Tables("ProductOptionGroupLink"), ProductOptionGroupLinkDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProductOptionGroupLink) Is Nothing) Then
                Me.tableProductOptionGroupLink.InitColumns()
            End If
        End If
        Me.tableProductOptionLink = CType(MyBase.Tables("ProductOptionLink"), ProductOptionLinkDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProductOptionLink) Is Nothing) Then
                Me.tableProductOptionLink.InitColumns()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "kartrisOptionsData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataObjectOptions.xsd"
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.m_spKartrisOptionGroups_Get = New _spKartrisOptionGroups_GetDataTable()
        MyBase.Tables.Add(Me.m_spKartrisOptionGroups_Get)
        Me.tableOptions = New OptionsDataTable()
        MyBase.Tables.Add(Me.tableOptions)
        Me.tableProductOptionGroupLink = New ProductOptionGroupLinkDataTable()
        MyBase.Tables.Add(Me.tableProductOptionGroupLink)
        Me.tableProductOptionLink = New ProductOptionLinkDataTable()
        MyBase.Tables.Add(Me.tableProductOptionLink)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_spKartrisOptionGroups_Get() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeOptions() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProductOptionGroupLink() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProductOptionLink() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisOptionsData = New kartrisOptionsData()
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

    Public Delegate Sub _spKartrisOptionGroups_GetRowChangeEventHandler(ByVal sender As Object, ByVal e As _spKartrisOptionGroups_GetRowChangeEvent)

    Public Delegate Sub OptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As OptionsRowChangeEvent)

    Public Delegate Sub ProductOptionGroupLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductOptionGroupLinkRowChangeEvent)

    Public Delegate Sub ProductOptionLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductOptionLinkRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class _spKartrisOptionGroups_GetDataTable
        Inherits Global.System.Data.TypedTableBase(Of _spKartrisOptionGroups_GetRow)

        Private columnOPTG_ID As Global.System.Data.DataColumn

        Private columnOPTG_BackendName As Global.System.Data.DataColumn

        Private columnOPTG_OptionDisplayType As Global.System.Data.DataColumn

        Private columnOPTG_DefOrderByValue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "_spKartrisOptionGroups_Get"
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
            Me.InitColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPTG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPTG_BackendNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_BackendName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPTG_OptionDisplayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_OptionDisplayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPTG_DefOrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTG_DefOrderByValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _spKartrisOptionGroups_GetRow
            Get
                Return CType(Me.Rows(index), _spKartrisOptionGroups_GetRow)
            End Get
        End Property

        Public Event _spKartrisOptionGroups_GetRowChanging As _spKartrisOptionGroups_GetRowChangeEventHandler

        Public Event _spKartrisOptionGroups_GetRowChanged As _spKartrisOptionGroups_GetRowChangeEventHandler

        Public Event _spKartrisOptionGroups_GetRowDeleting As _spKartrisOptionGroups_GetRowChangeEventHandler

        Public Event _spKartrisOptionGroups_GetRowDeleted As _spKartrisOptionGroups_GetRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add_spKartrisOptionGroups_GetRow(ByVal row As _spKartrisOptionGroups_GetRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Add_spKartrisOptionGroups_GetRow(ByVal OPTG_BackendName As String, ByVal OPTG_OptionDisplayType As String, ByVal OPTG_DefOrderByValue As Byte) As _spKartrisOptionGroups_GetRow
            Dim row As _spKartrisOptionGroups_GetRow = CType(Me.NewRow, _spKartrisOptionGroups_GetRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OPTG_BackendName, OPTG_OptionDisplayType, OPTG_DefOrderByValue}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _spKartrisOptionGroups_GetDataTable = CType(MyBase.Clone, _spKartrisOptionGroups_GetDataTable)
            cln.InitColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _spKartrisOptionGroups_GetDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitColumns()
            Me.columnOPTG_ID = MyBase.Columns("OPTG_ID")
            Me.columnOPTG_BackendName = MyBase.Columns("OPTG_BackendName")
            Me.columnOPTG_OptionDisplayType = MyBase.Columns("OPTG_OptionDisplayType")
            Me.columnOPTG_DefOrderByValue = MyBase.Columns("OPTG_DefOrderByValue")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnOPTG_ID = New Global.System.Data.DataColumn("OPTG_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_ID)
            Me.columnOPTG_BackendName = New Global.System.Data.DataColumn("OPTG_BackendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_BackendName)
            Me.columnOPTG_OptionDisplayType = New Global.System.Data.DataColumn("OPTG_OptionDisplayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_OptionDisplayType)
            Me.columnOPTG_DefOrderByValue = New Global.System.Data.DataColumn("OPTG_DefOrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPTG_DefOrderByValue)
            Me.columnOPTG_ID.AutoIncrement = True
            Me.columnOPTG_ID.AutoIncrementSeed = -1
            Me.columnOPTG_ID.AutoIncrementStep = -1
            Me.columnOPTG_ID.AllowDBNull = False
            Me.columnOPTG_ID.ReadOnly = True
            Me.columnOPTG_BackendName.MaxLength = 50
            Me.columnOPTG_OptionDisplayType.AllowDBNull = False
            Me.columnOPTG_OptionDisplayType.MaxLength = 1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function New_spKartrisOptionGroups_GetRow() As _spKartrisOptionGroups_GetRow
            Return CType(Me.NewRow, _spKartrisOptionGroups_GetRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _spKartrisOptionGroups_GetRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_spKartrisOptionGroups_GetRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._spKartrisOptionGroups_GetRowChangedEvent) Is Nothing) Then
                RaiseEvent _spKartrisOptionGroups_GetRowChanged(Me, New _spKartrisOptionGroups_GetRowChangeEvent(CType(e.Row, _spKartrisOptionGroups_GetRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._spKartrisOptionGroups_GetRowChangingEvent) Is Nothing) Then
                RaiseEvent _spKartrisOptionGroups_GetRowChanging(Me, New _spKartrisOptionGroups_GetRowChangeEvent(CType(e.Row, _spKartrisOptionGroups_GetRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._spKartrisOptionGroups_GetRowDeletedEvent) Is Nothing) Then
                RaiseEvent _spKartrisOptionGroups_GetRowDeleted(Me, New _spKartrisOptionGroups_GetRowChangeEvent(CType(e.Row, _spKartrisOptionGroups_GetRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._spKartrisOptionGroups_GetRowDeletingEvent) Is Nothing) Then
                RaiseEvent _spKartrisOptionGroups_GetRowDeleting(Me, New _spKartrisOptionGroups_GetRowChangeEvent(CType(e.Row, _spKartrisOptionGroups_GetRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Remove_spKartrisOptionGroups_GetRow(ByVal row As _spKartrisOptionGroups_GetRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisOptionsData = New kartrisOptionsData()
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
            attribute2.FixedValue = "_spKartrisOptionGroups_GetDataTable"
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
    Public Class _spKartrisOptionGroups_GetRow
        Inherits Global.System.Data.DataRow

        Private tablespKartrisOptionGroups_Get As _spKartrisOptionGroups_GetDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespKartrisOptionGroups_Get = CType(Me.Table, _spKartrisOptionGroups_GetDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPTG_ID() As Short
            Get
                Return CType(Me(Me.tablespKartrisOptionGroups_Get.OPTG_IDColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tablespKartrisOptionGroups_Get.OPTG_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPTG_BackendName() As String
            Get
                Try
                    Return CType(Me(Me.tablespKartrisOptionGroups_Get.OPTG_BackendNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablespKartrisOptionGroups_Get.OPTG_BackendNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPTG_OptionDisplayType() As String
            Get
                Return CType(Me(Me.tablespKartrisOptionGroups_Get.OPTG_OptionDisplayTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablespKartrisOptionGroups_Get.OPTG_OptionDisplayTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPTG_DefOrderByValue() As Byte
            Get
                Try
                    Return CType(Me(Me.tablespKartrisOptionGroups_Get.OPTG_DefOrderByValueColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablespKartrisOptionGroups_Get.OPTG_DefOrderByValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPTG_BackendNameNull() As Boolean
            Return Me.IsNull(Me.tablespKartrisOptionGroups_Get.OPTG_BackendNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPTG_BackendNameNull()
            Me(Me.tablespKartrisOptionGroups_Get.OPTG_BackendNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPTG_DefOrderByValueNull() As Boolean
            Return Me.IsNull(Me.tablespKartrisOptionGroups_Get.OPTG_DefOrderByValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPTG_DefOrderByValueNull()
            Me(Me.tablespKartrisOptionGroups_Get.OPTG_DefOrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class _spKartrisOptionGroups_GetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As _spKartrisOptionGroups_GetRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As _spKartrisOptionGroups_GetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As _spKartrisOptionGroups_GetRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class OptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of OptionsRow)

        Private columnOPT_ID As Global.System.Data.DataColumn

        Private columnOPT_OptionGroupID As Global.System.Data.DataColumn

        Private columnOPT_CheckBoxValue As Global.System.Data.DataColumn

        Private columnOPT_DefPriceChange As Global.System.Data.DataColumn

        Private columnOPT_DefWeightChange As Global.System.Data.DataColumn

        Private columnOPT_DefOrderByValue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Options"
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
            Me.InitColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_OptionGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_OptionGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_CheckBoxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_CheckBoxValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_DefPriceChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_DefPriceChange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_DefWeightChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_DefWeightChange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OPT_DefOrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT_DefOrderByValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OptionsRow
            Get
                Return CType(Me.Rows(index), OptionsRow)
            End Get
        End Property

        Public Event OptionsRowChanging As OptionsRowChangeEventHandler

        Public Event OptionsRowChanged As OptionsRowChangeEventHandler

        Public Event OptionsRowDeleting As OptionsRowChangeEventHandler

        Public Event OptionsRowDeleted As OptionsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddOptionsRow(ByVal row As OptionsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddOptionsRow(ByVal OPT_OptionGroupID As Short, ByVal OPT_CheckBoxValue As Boolean, ByVal OPT_DefPriceChange As Single, ByVal OPT_DefWeightChange As Single, ByVal OPT_DefOrderByValue As Short) As OptionsRow
            Dim rowOptionsRow As OptionsRow = CType(Me.NewRow, OptionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OPT_OptionGroupID, OPT_CheckBoxValue, OPT_DefPriceChange, OPT_DefWeightChange, OPT_DefOrderByValue}
            rowOptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOptionsRow)
            Return rowOptionsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OptionsDataTable = CType(MyBase.Clone, OptionsDataTable)
            cln.InitColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OptionsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitColumns()
            Me.columnOPT_ID = MyBase.Columns("OPT_ID")
            Me.columnOPT_OptionGroupID = MyBase.Columns("OPT_OptionGroupID")
            Me.columnOPT_CheckBoxValue = MyBase.Columns("OPT_CheckBoxValue")
            Me.columnOPT_DefPriceChange = MyBase.Columns("OPT_DefPriceChange")
            Me.columnOPT_DefWeightChange = MyBase.Columns("OPT_DefWeightChange")
            Me.columnOPT_DefOrderByValue = MyBase.Columns("OPT_DefOrderByValue")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnOPT_ID = New Global.System.Data.DataColumn("OPT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_ID)
            Me.columnOPT_OptionGroupID = New Global.System.Data.DataColumn("OPT_OptionGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_OptionGroupID)
            Me.columnOPT_CheckBoxValue = New Global.System.Data.DataColumn("OPT_CheckBoxValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_CheckBoxValue)
            Me.columnOPT_DefPriceChange = New Global.System.Data.DataColumn("OPT_DefPriceChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefPriceChange)
            Me.columnOPT_DefWeightChange = New Global.System.Data.DataColumn("OPT_DefWeightChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefWeightChange)
            Me.columnOPT_DefOrderByValue = New Global.System.Data.DataColumn("OPT_DefOrderByValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPT_DefOrderByValue)
            Me.columnOPT_ID.AutoIncrement = True
            Me.columnOPT_ID.AutoIncrementSeed = -1
            Me.columnOPT_ID.AutoIncrementStep = -1
            Me.columnOPT_ID.AllowDBNull = False
            Me.columnOPT_ID.ReadOnly = True
            Me.columnOPT_CheckBoxValue.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewOptionsRow() As OptionsRow
            Return CType(Me.NewRow, OptionsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OptionsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OptionsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OptionsRowChangedEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanged(Me, New OptionsRowChangeEvent(CType(e.Row, OptionsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OptionsRowChangingEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanging(Me, New OptionsRowChangeEvent(CType(e.Row, OptionsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OptionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleted(Me, New OptionsRowChangeEvent(CType(e.Row, OptionsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OptionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleting(Me, New OptionsRowChangeEvent(CType(e.Row, OptionsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveOptionsRow(ByVal row As OptionsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisOptionsData = New kartrisOptionsData()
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
            attribute2.FixedValue = "OptionsDataTable"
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
    Public Class OptionsRow
        Inherits Global.System.Data.DataRow

        Private tableOptions As OptionsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOptions = CType(Me.Table, OptionsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_ID() As Integer
            Get
                Return CType(Me(Me.tableOptions.OPT_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOptions.OPT_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_OptionGroupID() As Short
            Get
                Try
                    Return CType(Me(Me.tableOptions.OPT_OptionGroupIDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableOptions.OPT_OptionGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_CheckBoxValue() As Boolean
            Get
                Return CType(Me(Me.tableOptions.OPT_CheckBoxValueColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableOptions.OPT_CheckBoxValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_DefPriceChange() As Single
            Get
                Try
                    Return CType(Me(Me.tableOptions.OPT_DefPriceChangeColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableOptions.OPT_DefPriceChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_DefWeightChange() As Single
            Get
                Try
                    Return CType(Me(Me.tableOptions.OPT_DefWeightChangeColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableOptions.OPT_DefWeightChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPT_DefOrderByValue() As Short
            Get
                Try
                    Return CType(Me(Me.tableOptions.OPT_DefOrderByValueColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableOptions.OPT_DefOrderByValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPT_OptionGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableOptions.OPT_OptionGroupIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPT_OptionGroupIDNull()
            Me(Me.tableOptions.OPT_OptionGroupIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPT_DefPriceChangeNull() As Boolean
            Return Me.IsNull(Me.tableOptions.OPT_DefPriceChangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPT_DefPriceChangeNull()
            Me(Me.tableOptions.OPT_DefPriceChangeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPT_DefWeightChangeNull() As Boolean
            Return Me.IsNull(Me.tableOptions.OPT_DefWeightChangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPT_DefWeightChangeNull()
            Me(Me.tableOptions.OPT_DefWeightChangeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPT_DefOrderByValueNull() As Boolean
            Return Me.IsNull(Me.tableOptions.OPT_DefOrderByValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPT_DefOrderByValueNull()
            Me(Me.tableOptions.OPT_DefOrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OptionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As OptionsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As OptionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As OptionsRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ProductOptionGroupLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductOptionGroupLinkRow)

        Private columnP_OPTG_ProductID As Global.System.Data.DataColumn

        Private columnP_OPTG_OptionGroupID As Global.System.Data.DataColumn

        Private columnP_OPTG_OrderByValue As Global.System.Data.DataColumn

        Private columnP_OPTG_MustSelected As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ProductOptionGroupLink"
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
            Me.InitColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPTG_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPTG_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPTG_OptionGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPTG_OptionGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPTG_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPTG_OrderByValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPTG_MustSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPTG_MustSelected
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductOptionGroupLinkRow
            Get
                Return CType(Me.Rows(index), ProductOptionGroupLinkRow)
            End Get
        End Property

        Public Event ProductOptionGroupLinkRowChanging As ProductOptionGroupLinkRowChangeEventHandler

        Public Event ProductOptionGroupLinkRowChanged As ProductOptionGroupLinkRowChangeEventHandler

        Public Event ProductOptionGroupLinkRowDeleting As ProductOptionGroupLinkRowChangeEventHandler

        Public Event ProductOptionGroupLinkRowDeleted As ProductOptionGroupLinkRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddProductOptionGroupLinkRow(ByVal row As ProductOptionGroupLinkRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddProductOptionGroupLinkRow(ByVal P_OPTG_ProductID As Integer, ByVal P_OPTG_OptionGroupID As Short, ByVal P_OPTG_OrderByValue As Byte, ByVal P_OPTG_MustSelected As Boolean) As ProductOptionGroupLinkRow
            Dim rowProductOptionGroupLinkRow As ProductOptionGroupLinkRow = CType(Me.NewRow, ProductOptionGroupLinkRow)
            Dim columnValuesArray() As Object = New Object() {P_OPTG_ProductID, P_OPTG_OptionGroupID, P_OPTG_OrderByValue, P_OPTG_MustSelected}
            rowProductOptionGroupLinkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductOptionGroupLinkRow)
            Return rowProductOptionGroupLinkRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductOptionGroupLinkDataTable = CType(MyBase.Clone, ProductOptionGroupLinkDataTable)
            cln.InitColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductOptionGroupLinkDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitColumns()
            Me.columnP_OPTG_ProductID = MyBase.Columns("P_OPTG_ProductID")
            Me.columnP_OPTG_OptionGroupID = MyBase.Columns("P_OPTG_OptionGroupID")
            Me.columnP_OPTG_OrderByValue = MyBase.Columns("P_OPTG_OrderByValue")
            Me.columnP_OPTG_MustSelected = MyBase.Columns("P_OPTG_MustSelected")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnP_OPTG_ProductID = New Global.System.Data.DataColumn("P_OPTG_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_ProductID)
            Me.columnP_OPTG_OptionGroupID = New Global.System.Data.DataColumn("P_OPTG_OptionGroupID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_OptionGroupID)
            Me.columnP_OPTG_OrderByValue = New Global.System.Data.DataColumn("P_OPTG_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_OrderByValue)
            Me.columnP_OPTG_MustSelected = New Global.System.Data.DataColumn("P_OPTG_MustSelected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPTG_MustSelected)
            Me.columnP_OPTG_MustSelected.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewProductOptionGroupLinkRow() As ProductOptionGroupLinkRow
            Return CType(Me.NewRow, ProductOptionGroupLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductOptionGroupLinkRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductOptionGroupLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductOptionGroupLinkRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductOptionGroupLinkRowChanged(Me, New ProductOptionGroupLinkRowChangeEvent(CType(e.Row, ProductOptionGroupLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductOptionGroupLinkRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductOptionGroupLinkRowChanging(Me, New ProductOptionGroupLinkRowChangeEvent(CType(e.Row, ProductOptionGroupLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductOptionGroupLinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductOptionGroupLinkRowDeleted(Me, New ProductOptionGroupLinkRowChangeEvent(CType(e.Row, ProductOptionGroupLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductOptionGroupLinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductOptionGroupLinkRowDeleting(Me, New ProductOptionGroupLinkRowChangeEvent(CType(e.Row, ProductOptionGroupLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveProductOptionGroupLinkRow(ByVal row As ProductOptionGroupLinkRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisOptionsData = New kartrisOptionsData()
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
            attribute2.FixedValue = "ProductOptionGroupLinkDataTable"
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
    Public Class ProductOptionGroupLinkRow
        Inherits Global.System.Data.DataRow

        Private tableProductOptionGroupLink As ProductOptionGroupLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductOptionGroupLink = CType(Me.Table, ProductOptionGroupLinkDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPTG_ProductID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProductOptionGroupLink.P_OPTG_ProductIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProductOptionGroupLink.P_OPTG_ProductIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPTG_OptionGroupID() As Short
            Get
                Try
                    Return CType(Me(Me.tableProductOptionGroupLink.P_OPTG_OptionGroupIDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableProductOptionGroupLink.P_OPTG_OptionGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPTG_OrderByValue() As Byte
            Get
                Try
                    Return CType(Me(Me.tableProductOptionGroupLink.P_OPTG_OrderByValueColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableProductOptionGroupLink.P_OPTG_OrderByValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPTG_MustSelected() As Boolean
            Get
                Return CType(Me(Me.tableProductOptionGroupLink.P_OPTG_MustSelectedColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableProductOptionGroupLink.P_OPTG_MustSelectedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPTG_ProductIDNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionGroupLink.P_OPTG_ProductIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPTG_ProductIDNull()
            Me(Me.tableProductOptionGroupLink.P_OPTG_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPTG_OptionGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionGroupLink.P_OPTG_OptionGroupIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPTG_OptionGroupIDNull()
            Me(Me.tableProductOptionGroupLink.P_OPTG_OptionGroupIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPTG_OrderByValueNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionGroupLink.P_OPTG_OrderByValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPTG_OrderByValueNull()
            Me(Me.tableProductOptionGroupLink.P_OPTG_OrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductOptionGroupLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProductOptionGroupLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ProductOptionGroupLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ProductOptionGroupLinkRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ProductOptionLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductOptionLinkRow)

        Private columnP_OPT_OptionID As Global.System.Data.DataColumn

        Private columnP_OPT_ProductID As Global.System.Data.DataColumn

        Private columnP_OPT_OrderByValue As Global.System.Data.DataColumn

        Private columnP_OPT_PriceChange As Global.System.Data.DataColumn

        Private columnP_OPT_WeightChange As Global.System.Data.DataColumn

        Private columnP_OPT_Selected As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ProductOptionLink"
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
            Me.InitColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_OptionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_OptionID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_ProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_OrderByValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_PriceChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_PriceChange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_WeightChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_WeightChange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property P_OPT_SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_OPT_Selected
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductOptionLinkRow
            Get
                Return CType(Me.Rows(index), ProductOptionLinkRow)
            End Get
        End Property

        Public Event ProductOptionLinkRowChanging As ProductOptionLinkRowChangeEventHandler

        Public Event ProductOptionLinkRowChanged As ProductOptionLinkRowChangeEventHandler

        Public Event ProductOptionLinkRowDeleting As ProductOptionLinkRowChangeEventHandler

        Public Event ProductOptionLinkRowDeleted As ProductOptionLinkRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddProductOptionLinkRow(ByVal row As ProductOptionLinkRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddProductOptionLinkRow(ByVal P_OPT_OptionID As Integer, ByVal P_OPT_ProductID As Integer, ByVal P_OPT_OrderByValue As Byte, ByVal P_OPT_PriceChange As Single, ByVal P_OPT_WeightChange As Single, ByVal P_OPT_Selected As Boolean) As ProductOptionLinkRow
            Dim rowProductOptionLinkRow As ProductOptionLinkRow = CType(Me.NewRow, ProductOptionLinkRow)
            Dim columnValuesArray() As Object = New Object() {P_OPT_OptionID, P_OPT_ProductID, P_OPT_OrderByValue, P_OPT_PriceChange, P_OPT_WeightChange, P_OPT_Selected}
            rowProductOptionLinkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductOptionLinkRow)
            Return rowProductOptionLinkRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductOptionLinkDataTable = CType(MyBase.Clone, ProductOptionLinkDataTable)
            cln.InitColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductOptionLinkDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitColumns()
            Me.columnP_OPT_OptionID = MyBase.Columns("P_OPT_OptionID")
            Me.columnP_OPT_ProductID = MyBase.Columns("P_OPT_ProductID")
            Me.columnP_OPT_OrderByValue = MyBase.Columns("P_OPT_OrderByValue")
            Me.columnP_OPT_PriceChange = MyBase.Columns("P_OPT_PriceChange")
            Me.columnP_OPT_WeightChange = MyBase.Columns("P_OPT_WeightChange")
            Me.columnP_OPT_Selected = MyBase.Columns("P_OPT_Selected")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnP_OPT_OptionID = New Global.System.Data.DataColumn("P_OPT_OptionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OptionID)
            Me.columnP_OPT_ProductID = New Global.System.Data.DataColumn("P_OPT_ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_ProductID)
            Me.columnP_OPT_OrderByValue = New Global.System.Data.DataColumn("P_OPT_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_OrderByValue)
            Me.columnP_OPT_PriceChange = New Global.System.Data.DataColumn("P_OPT_PriceChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_PriceChange)
            Me.columnP_OPT_WeightChange = New Global.System.Data.DataColumn("P_OPT_WeightChange", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_WeightChange)
            Me.columnP_OPT_Selected = New Global.System.Data.DataColumn("P_OPT_Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_OPT_Selected)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewProductOptionLinkRow() As ProductOptionLinkRow
            Return CType(Me.NewRow, ProductOptionLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductOptionLinkRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductOptionLinkRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductOptionLinkRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductOptionLinkRowChanged(Me, New ProductOptionLinkRowChangeEvent(CType(e.Row, ProductOptionLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductOptionLinkRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductOptionLinkRowChanging(Me, New ProductOptionLinkRowChangeEvent(CType(e.Row, ProductOptionLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductOptionLinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductOptionLinkRowDeleted(Me, New ProductOptionLinkRowChangeEvent(CType(e.Row, ProductOptionLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductOptionLinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductOptionLinkRowDeleting(Me, New ProductOptionLinkRowChangeEvent(CType(e.Row, ProductOptionLinkRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveProductOptionLinkRow(ByVal row As ProductOptionLinkRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisOptionsData = New kartrisOptionsData()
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
            attribute2.FixedValue = "ProductOptionLinkDataTable"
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
    Public Class ProductOptionLinkRow
        Inherits Global.System.Data.DataRow

        Private tableProductOptionLink As ProductOptionLinkDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductOptionLink = CType(Me.Table, ProductOptionLinkDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_OptionID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_OptionIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProductOptionLink.P_OPT_OptionIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_ProductID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_ProductIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableProductOptionLink.P_OPT_ProductIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_OrderByValue() As Byte
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_OrderByValueColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableProductOptionLink.P_OPT_OrderByValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_PriceChange() As Single
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_PriceChangeColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableProductOptionLink.P_OPT_PriceChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_WeightChange() As Single
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_WeightChangeColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableProductOptionLink.P_OPT_WeightChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property P_OPT_Selected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableProductOptionLink.P_OPT_SelectedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("PROM ERİLMEYEN VERİ DEĞERİ NULL'DIR.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableProductOptionLink.P_OPT_SelectedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_OptionIDNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_OptionIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_OptionIDNull()
            Me(Me.tableProductOptionLink.P_OPT_OptionIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_ProductIDNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_ProductIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_ProductIDNull()
            Me(Me.tableProductOptionLink.P_OPT_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_OrderByValueNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_OrderByValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_OrderByValueNull()
            Me(Me.tableProductOptionLink.P_OPT_OrderByValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_PriceChangeNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_PriceChangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_PriceChangeNull()
            Me(Me.tableProductOptionLink.P_OPT_PriceChangeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_WeightChangeNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_WeightChangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_WeightChangeNull()
            Me(Me.tableProductOptionLink.P_OPT_WeightChangeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsP_OPT_SelectedNull() As Boolean
            Return Me.IsNull(Me.tableProductOptionLink.P_OPT_SelectedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetP_OPT_SelectedNull()
            Me(Me.tableProductOptionLink.P_OPT_SelectedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ProductOptionLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProductOptionLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ProductOptionLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ProductOptionLinkRow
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
