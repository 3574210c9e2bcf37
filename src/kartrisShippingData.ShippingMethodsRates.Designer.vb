Partial Public Class kartrisShippingData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Class ShippingMethodsRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingMethodsRatesRow)
        
        Private _shippingRateColumn As Global.System.Data.DataColumn
        
        Private _smIdColumn As Global.System.Data.DataColumn
        
        Private _smNameColumn As Global.System.Data.DataColumn
        
        Private _smDescColumn As Global.System.Data.DataColumn
        
        Public Event ShippingMethodsRatesRowChanging As ShippingMethodsRatesRowChangeEventHandler
        
        Public Event ShippingMethodsRatesRowChanged As ShippingMethodsRatesRowChangeEventHandler
        
        Public Event ShippingMethodsRatesRowDeleting As ShippingMethodsRatesRowChangeEventHandler
        
        Public Event ShippingMethodsRatesRowDeleted As ShippingMethodsRatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShippingMethodsRatesRow(ByVal S_ShippingRate As Single, ByVal SM_ID As Byte, ByVal SM_Name As String, ByVal SM_Desc As String) As ShippingMethodsRatesRow
            Dim rowShippingMethodsRatesRow As ShippingMethodsRatesRow = CType(Me.NewRow,ShippingMethodsRatesRow)
            Dim columnValuesArray() As Object = New Object() {S_ShippingRate, SM_ID, SM_Name, SM_Desc}
            rowShippingMethodsRatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShippingMethodsRatesRow)
            Return rowShippingMethodsRatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShippingMethodsRatesDataTable = CType(MyBase.Clone,ShippingMethodsRatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShippingMethodsRatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._shippingRateColumn = MyBase.Columns(StringResolver.Lookup(-1389285810))
            Me._smIdColumn = MyBase.Columns(StringResolver.Lookup(-1389285784))
            Me._smNameColumn = MyBase.Columns(StringResolver.Lookup(-1389349367))
            Me._smDescColumn = MyBase.Columns(StringResolver.Lookup(-1389285796))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._shippingRateColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389285810), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shippingRateColumn)
            Me._smIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389285784), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smIdColumn)
            Me._smNameColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389349367), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smNameColumn)
            Me._smDescColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389285796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smDescColumn)
            Me._shippingRateColumn.AllowDBNull = false
            Me._smIdColumn.AllowDBNull = false
            Me._smNameColumn.MaxLength = 2147483647
            Me._smDescColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShippingMethodsRatesRow() As ShippingMethodsRatesRow
            Return CType(Me.NewRow,ShippingMethodsRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShippingMethodsRatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShippingMethodsRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShippingMethodsRatesRowChangedEvent) Is Nothing) Then
                RaiseEvent ShippingMethodsRatesRowChanged(Me, New ShippingMethodsRatesRowChangeEvent(CType(e.Row,ShippingMethodsRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShippingMethodsRatesRowChangingEvent) Is Nothing) Then
                RaiseEvent ShippingMethodsRatesRowChanging(Me, New ShippingMethodsRatesRowChangeEvent(CType(e.Row,ShippingMethodsRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShippingMethodsRatesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShippingMethodsRatesRowDeleted(Me, New ShippingMethodsRatesRowChangeEvent(CType(e.Row,ShippingMethodsRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShippingMethodsRatesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShippingMethodsRatesRowDeleting(Me, New ShippingMethodsRatesRowChangeEvent(CType(e.Row,ShippingMethodsRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShippingMethodsRatesRow(ByVal row As ShippingMethodsRatesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisShippingData = New kartrisShippingData()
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
            attribute2.FixedValue = StringResolver.Lookup(-1389267905)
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
    Public Class ShippingMethodsRatesRow
        Inherits Global.System.Data.DataRow
        
        Private _shippingMethodsRatesTable As ShippingMethodsRatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._shippingMethodsRatesTable = CType(Me.Table,ShippingMethodsRatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_ShippingRate() As Single
            Get
                Return CType(Me(Me._shippingMethodsRatesTable.S_ShippingRateColumn),Single)
            End Get
            Set
                Me(Me._shippingMethodsRatesTable.S_ShippingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_ID() As Byte
            Get
                Return CType(Me(Me._shippingMethodsRatesTable.SM_IDColumn),Byte)
            End Get
            Set
                Me(Me._shippingMethodsRatesTable.SM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_Name() As String
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsRatesTable.SM_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389264911)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsRatesTable.SM_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_Desc() As String
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsRatesTable.SM_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389265887)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsRatesTable.SM_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSM_NameNull() As Boolean
            Return Me.IsNull(Me._shippingMethodsRatesTable.SM_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSM_NameNull()
            Me(Me._shippingMethodsRatesTable.SM_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSM_DescNull() As Boolean
            Return Me.IsNull(Me._shippingMethodsRatesTable.SM_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSM_DescNull()
            Me(Me._shippingMethodsRatesTable.SM_DescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShippingMethodsRatesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As ShippingMethodsRatesRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShippingMethodsRatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShippingMethodsRatesRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShippingMethodsRow
        Inherits Global.System.Data.DataRow
        
        Private _shippingMethodsTable As ShippingMethodsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._shippingMethodsTable = CType(Me.Table,ShippingMethodsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsTable.SM_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389267941)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsTable.SM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsTable.LANG_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389267888)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsTable.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_Name() As String
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsTable.SM_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389267833)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsTable.SM_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SM_Desc() As String
            Get
                Try 
                    Return CType(Me(Me._shippingMethodsTable.SM_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((StringResolver.Lookup(-1389267654)), e)
                End Try
            End Get
            Set
                Me(Me._shippingMethodsTable.SM_DescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
