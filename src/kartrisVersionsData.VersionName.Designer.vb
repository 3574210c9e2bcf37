Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Partial Public Class kartrisVersionsData
    Inherits DataSet
    
    Partial Public Class VersionNameDataTable
        Inherits TypedTableBase(Of VersionNameRow)
        
        Public Event VersionNameRowDeleting As VersionNameRowChangeEventHandler
        
        Public Event VersionNameRowDeleted As VersionNameRowChangeEventHandler
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVersionNameRow(ByVal row As VersionNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVersionNameRow(ByVal V_Name As String) As VersionNameRow
            Dim rowVersionNameRow As VersionNameRow = CType(Me.NewRow,VersionNameRow)
            Dim columnValuesArray() As Object = New Object() {V_Name}
            rowVersionNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVersionNameRow)
            Return rowVersionNameRow
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As VersionNameDataTable = CType(MyBase.Clone,VersionNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New VersionNameDataTable()
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._vNameColumn = MyBase.Columns(StringResolver.Lookup(-1389318482))
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._vNameColumn = New DataColumn(StringResolver.Lookup(-1389318482), GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me._vNameColumn)
            Me._vNameColumn.MaxLength = 2147483647
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Function NewVersionNameRow() As VersionNameRow
            Return CType(Me.NewRow,VersionNameRow)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VersionNameRow(builder)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(VersionNameRow)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VersionNameRowChangedEvent) Is Nothing) Then
                RaiseEvent VersionNameRowChanged(Me, New VersionNameRowChangeEvent(CType(e.Row,VersionNameRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VersionNameRowChangingEvent) Is Nothing) Then
                RaiseEvent VersionNameRowChanging(Me, New VersionNameRowChangeEvent(CType(e.Row,VersionNameRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VersionNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent VersionNameRowDeleted(Me, New VersionNameRowChangeEvent(CType(e.Row,VersionNameRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VersionNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent VersionNameRowDeleting(Me, New VersionNameRowChangeEvent(CType(e.Row,VersionNameRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVersionNameRow(ByVal row As VersionNameRow)
            Me.Rows.Remove(row)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisVersionsData = New kartrisVersionsData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringResolver.Lookup(-1389351528)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringResolver.Lookup(-1389351485)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringResolver.Lookup(-1389352397)
            attribute2.FixedValue = StringResolver.Lookup(-1389248888)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    Public Class VersionNameRow
        Inherits DataRow
        
        Private _table As VersionNameDataTable
        
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,VersionNameDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Property V_Name() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException(StringResolver.Lookup(-1389250083), e)
                End Try
            End Get
            Set
                Me(Me._table.V_NameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsV_NameNull() As Boolean
            Return Me.IsNull(Me._table.V_NameColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV_NameNull()
            Me(Me._table.V_NameColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VersionNameRowChangeEvent
        Inherits EventArgs
        
        Private _row As VersionNameRow
        
        Private _action As DataRowAction
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VersionNameRow, ByVal action As DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VersionNameRow
            Get
                Return Me._row
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VersionOptionLinkDataTable
        Inherits TypedTableBase(Of VersionOptionLinkRow)
        
        Private _vOptVersionIdColumn As DataColumn
        
        Private _vOptOptionIdColumn As DataColumn
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389248917)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_OPT_VersionIDColumn() As DataColumn
            Get
                Return Me._vOptVersionIdColumn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_OPT_OptionIDColumn() As DataColumn
            Get
                Return Me._vOptOptionIdColumn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VersionOptionLinkRow
            Get
                Return CType(Me.Rows(index),VersionOptionLinkRow)
            End Get
        End Property
        
        Public Event VersionOptionLinkRowChanging As VersionOptionLinkRowChangeEventHandler
        
        Public Event VersionOptionLinkRowChanged As VersionOptionLinkRowChangeEventHandler
        
        Public Event VersionOptionLinkRowDeleting As VersionOptionLinkRowChangeEventHandler
        
    End Class
    
End Class
