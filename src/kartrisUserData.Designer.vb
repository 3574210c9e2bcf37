Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisUserData"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Private _userDetailsTable As UserDetailsDataTable
    
    Private _customerDetailsTable As CustomerDetailsDataTable
    
    Private _customerGroupsTable As CustomerGroupsDataTable
    
    Private _suppliersTable As SuppliersDataTable
    
    Private _usersTicketsDetailsTable As UsersTicketsDetailsDataTable
    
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
            Me.BindTypedTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(StringResolver.Lookup(-1389352888),GetType(System.String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim kartrisUserDataDs As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            kartrisUserDataDs.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (kartrisUserDataDs.Tables(StringResolver.Lookup(-1389321574))) Is Nothing) Then
                MyBase.Tables.Add(New UserDetailsDataTable(kartrisUserDataDs.Tables(StringResolver.Lookup(-1389321574))))
            End If
            If (Not (kartrisUserDataDs.Tables(StringResolver.Lookup(-1389339490))) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDetailsDataTable(kartrisUserDataDs.Tables(StringResolver.Lookup(-1389339490))))
            End If
            If (Not (kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340153))) Is Nothing) Then
                MyBase.Tables.Add(New CustomerGroupsDataTable(kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340153))))
            End If
            If (Not (kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340078))) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersDataTable(kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340078))))
            End If
            If (Not (kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340006))) Is Nothing) Then
                MyBase.Tables.Add(New UsersTicketsDetailsDataTable(kartrisUserDataDs.Tables(StringResolver.Lookup(-1389340006))))
            End If
            Me.DataSetName = kartrisUserDataDs.DataSetName
            Me.Prefix = kartrisUserDataDs.Prefix
            Me.Namespace = kartrisUserDataDs.Namespace
            Me.Locale = kartrisUserDataDs.Locale
            Me.CaseSensitive = kartrisUserDataDs.CaseSensitive
            Me.EnforceConstraints = kartrisUserDataDs.EnforceConstraints
            Me.Merge(kartrisUserDataDs, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTypedTables
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserDetails() As UserDetailsDataTable
        Get
            Return Me._userDetailsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerDetails() As CustomerDetailsDataTable
        Get
            Return Me._customerDetailsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerGroups() As CustomerGroupsDataTable
        Get
            Return Me._customerGroupsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suppliers() As SuppliersDataTable
        Get
            Return Me._suppliersTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UsersTicketsDetails() As UsersTicketsDetailsDataTable
        Get
            Return Me._usersTicketsDetailsTable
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
        Dim cln As kartrisUserData = CType(MyBase.Clone,kartrisUserData)
        cln.BindTypedTables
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
            If (Not (ds.Tables(StringResolver.Lookup(-1389321574))) Is Nothing) Then
                MyBase.Tables.Add(New UserDetailsDataTable(ds.Tables(StringResolver.Lookup(-1389321574))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389339490))) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDetailsDataTable(ds.Tables(StringResolver.Lookup(-1389339490))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389340153))) Is Nothing) Then
                MyBase.Tables.Add(New CustomerGroupsDataTable(ds.Tables(StringResolver.Lookup(-1389340153))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389340078))) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersDataTable(ds.Tables(StringResolver.Lookup(-1389340078))))
            End If
            If (Not (ds.Tables(StringResolver.Lookup(-1389340006))) Is Nothing) Then
                MyBase.Tables.Add(New UsersTicketsDetailsDataTable(ds.Tables(StringResolver.Lookup(-1389340006))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTypedTables
        Else
            Me.ReadXml(reader)
            Me.BindTypedTables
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
    Friend Overloads Sub BindTypedTables()
        Me.BindTypedTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub BindTypedTables(ByVal initTable As Boolean)
        Me._userDetailsTable = CType(MyBase.Tables(StringResolver.Lookup(-1389321574)),UserDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me._userDetailsTable) Is Nothing) Then
                Me._userDetailsTable.InitColumns
            End If
        End If
        Me._customerDetailsTable = CType(MyBase.Tables(StringResolver.Lookup(-1389339490)),CustomerDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me._customerDetailsTable) Is Nothing) Then
                Me._customerDetailsTable.InitVars
            End If
        End If
        Me._customerGroupsTable = CType(MyBase.Tables(StringResolver.Lookup(-1389340153)),CustomerGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me._customerGroupsTable) Is Nothing) Then
                Me._customerGroupsTable.InitVars
            End If
        End If
        Me._suppliersTable = CType(MyBase.Tables(StringResolver.Lookup(-1389340078)),SuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me._suppliersTable) Is Nothing) Then
                Me._suppliersTable.InitVars
            End If
        End If
        Me._usersTicketsDetailsTable = CType(MyBase.Tables(StringResolver.Lookup(-1389340006)),UsersTicketsDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me._usersTicketsDetailsTable) Is Nothing) Then
                Me._usersTicketsDetailsTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeTables()
        Me.DataSetName = StringResolver.Lookup(-1389343835)
        Me.Prefix = String.Empty
        Me.Namespace = StringResolver.Lookup(-1389343857)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._userDetailsTable = New UserDetailsDataTable()
        MyBase.Tables.Add(Me._userDetailsTable)
        Me._customerDetailsTable = New CustomerDetailsDataTable()
        MyBase.Tables.Add(Me._customerDetailsTable)
        Me._customerGroupsTable = New CustomerGroupsDataTable()
        MyBase.Tables.Add(Me._customerGroupsTable)
        Me._suppliersTable = New SuppliersDataTable()
        MyBase.Tables.Add(Me._suppliersTable)
        Me._usersTicketsDetailsTable = New UsersTicketsDetailsDataTable()
        MyBase.Tables.Add(Me._usersTicketsDetailsTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSuppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsersTicketsDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub OnCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.BindTypedTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As kartrisUserData = New kartrisUserData()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomerDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerDetailsRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _emailAddressColumn As Global.System.Data.DataColumn
        
        Private _telephoneColumn As Global.System.Data.DataColumn
        
        Private _passwordColumn As Global.System.Data.DataColumn
        
        Private _customerDiscountColumn As Global.System.Data.DataColumn
        
        Private _defBillingAddressIdColumn As Global.System.Data.DataColumn
        
        Private _defShippingAddressIdColumn As Global.System.Data.DataColumn
        
        Private _cardholderEuVatNumColumn As Global.System.Data.DataColumn
        
        Private _cardNumberColumn As Global.System.Data.DataColumn
        
        Private _cardTypeColumn As Global.System.Data.DataColumn
        
        Private _cardStartDateColumn As Global.System.Data.DataColumn
        
        Private _cardExpiryColumn As Global.System.Data.DataColumn
        
        Private _cardIssueNumberColumn As Global.System.Data.DataColumn
        
        Private _cardSecurityNumberColumn As Global.System.Data.DataColumn
        
        Private _affiliateIdColumn As Global.System.Data.DataColumn
        
        Private _approvedColumn As Global.System.Data.DataColumn
        
        Private _customerGroupIdColumn As Global.System.Data.DataColumn
        
        Private _affiliateCommissionColumn As Global.System.Data.DataColumn
        
        Private _languageIdColumn As Global.System.Data.DataColumn
        
        Private _mlSignupDateTimeColumn As Global.System.Data.DataColumn
        
        Private _mlSignupIpColumn As Global.System.Data.DataColumn
        
        Private _mlConfirmationDateTimeColumn As Global.System.Data.DataColumn
        
        Private _mlConfirmationIpColumn As Global.System.Data.DataColumn
        
        Private _mlRandomKeyColumn As Global.System.Data.DataColumn
        
        Private _mlFormatColumn As Global.System.Data.DataColumn
        
        Private _mlSendMailColumn As Global.System.Data.DataColumn
        
        Private _isAffiliateColumn As Global.System.Data.DataColumn
        
        Private _tempPasswordColumn As Global.System.Data.DataColumn
        
        Private _tempPasswordExpiryColumn As Global.System.Data.DataColumn
        
        Private _accountHolderNameColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389339490)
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
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me._emailAddressColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me._telephoneColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me._passwordColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CustomerDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerDiscountColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_DefBillingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._defBillingAddressIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_DefShippingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._defShippingAddressIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CardholderEUVATNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardholderEuVatNumColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardNumberColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardStartDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_ExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardExpiryColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_IssueNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardIssueNumberColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_Card_SecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cardSecurityNumberColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AffiliateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._affiliateIdColumn
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerDetailsRowChanging As CustomerDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerDetailsRowChanged As CustomerDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerDetailsRowDeleting As CustomerDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerDetailsRowDeleted As CustomerDetailsRowChangeEventHandler
        
    End Class
    
End Class
