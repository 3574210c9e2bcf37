' Typed DataSet that holds shipping method data in strongly typed tables, each wrapping a
' DataTable with cached column fields, typed rows and typed row events. Columns are built by
' InitClass when a table is constructed, and InitVars rebinds the cached column fields by name
' after Clone or deserialization. Rows come from NewRow, which calls NewRowFromBuilder to produce
' the typed row class, and the Add methods fill and attach them. The row event overrides re-raise
' each base event as a typed event. GetTypedTableSchema supplies the XML schema used for
' serialization and adds the DataSet's schema to the caller's set only when no byte-identical copy
' is already there.
Partial Public Class kartrisShippingData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingMethodsRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the base handlers have run, carrying the row cast to
        ''' ShippingMethodsRow and the action.
        ''' </summary>
        Public Event ShippingMethodsRowDeleted As ShippingMethodsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShippingMethodsRow(ByVal row As ShippingMethodsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position, so the parameter order must match the column order that
        ''' InitClass creates; reordering columns there silently puts values in the wrong fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShippingMethodsRow(ByVal SM_ID As Byte, ByVal LANG_ID As Byte, ByVal SM_Name As String, ByVal SM_Desc As String, ByVal SM_Live As Boolean, ByVal SM_OrderByValue As Byte) As ShippingMethodsRow
            Dim rowShippingMethodsRow As ShippingMethodsRow = CType(Me.NewRow,ShippingMethodsRow)
            ' For example, (1, 2, "Standard", "", True, 5) sets SM_ID=1, LANG_ID=2,
            ' SM_Name="Standard", SM_Desc="", SM_Live=True and SM_OrderByValue=5; the Byte
            ' parameters limit IDs and order values to 0–255.
            Dim columnValuesArray() As Object = New Object() {SM_ID, LANG_ID, SM_Name, SM_Desc, SM_Live, SM_OrderByValue}
            ' Setting ItemArray converts each value to its column type while the row is still
            ' detached, so a bad value fails before the row joins the table.
            rowShippingMethodsRow.ItemArray = columnValuesArray
            ' Adding the row fires OnRowChanging and OnRowChanged, so the typed changing and
            ' changed events are raised here.
            Me.Rows.Add(rowShippingMethodsRow)
            Return rowShippingMethodsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance, but the
            ' clone's cached column fields start empty, so InitVars must rebind them before the
            ' clone is usable.
            Dim cln As ShippingMethodsDataTable = CType(MyBase.Clone,ShippingMethodsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone relies on this to create the instance, which is why the cast in Clone
            ' succeeds.
            Return New ShippingMethodsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._smIdColumn = MyBase.Columns("SM_ID")
            Me._langIdColumn = MyBase.Columns("LANG_ID")
            Me._smNameColumn = MyBase.Columns("SM_Name")
            Me._smDescColumn = MyBase.Columns("SM_Desc")
            Me._smLiveColumn = MyBase.Columns("SM_Live")
            Me._smOrderByValueColumn = MyBase.Columns("SM_OrderByValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element in XML.
            Me._smIdColumn = New Global.System.Data.DataColumn("SM_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smIdColumn)
            Me._langIdColumn = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._smNameColumn = New Global.System.Data.DataColumn("SM_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smNameColumn)
            Me._smDescColumn = New Global.System.Data.DataColumn("SM_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smDescColumn)
            Me._smLiveColumn = New Global.System.Data.DataColumn("SM_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smLiveColumn)
            Me._smOrderByValueColumn = New Global.System.Data.DataColumn("SM_OrderByValue", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smOrderByValueColumn)
            ' Integer.MaxValue, so the string columns have no practical length limit.
            Me._smNameColumn.MaxLength = 2147483647
            Me._smDescColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShippingMethodsRow() As ShippingMethodsRow
            ' Returns a detached row; the caller fills it and then passes it to
            ' AddShippingMethodsRow.
            Return CType(Me.NewRow,ShippingMethodsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is what makes every row in the table a
            ' ShippingMethodsRow.
            Return New ShippingMethodsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(ShippingMethodsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so subscribers to the untyped RowChanged event are notified
            ' before the typed event fires.
            MyBase.OnRowChanged(e)
            RaiseEvent ShippingMethodsRowChanged(Me, New ShippingMethodsRowChangeEvent(CType(e.Row,ShippingMethodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShippingMethodsRowChanging(Me, New ShippingMethodsRowChangeEvent(CType(e.Row,ShippingMethodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By this point the row is in the Deleted state, so handlers reading its current
            ' values get a DeletedRowInaccessibleException.
            RaiseEvent ShippingMethodsRowDeleted(Me, New ShippingMethodsRowChangeEvent(CType(e.Row,ShippingMethodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShippingMethodsRowDeleting(Me, New ShippingMethodsRowChangeEvent(CType(e.Row,ShippingMethodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShippingMethodsRow(ByVal row As ShippingMethodsRow)
            ' Rows.Remove detaches the row outright rather than marking it Deleted, so no deletion
            ' is left for a data adapter to send back to the database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisShippingData = New kartrisShippingData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Schema elements may appear zero or unbounded times, while the diffgram element below
            ' needs at least one occurrence.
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
            attribute2.FixedValue = "ShippingMethodsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to the set only if no schema already held under the same
            ' target namespace has identical serialized bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the buffer before each candidate is written, so bytes from the
                        ' previous candidate cannot leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so only same-length
                        ' candidates get the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams while the bytes agree; if two 500-byte
                            ' schemas first differ at some byte, the loop stops early and
                            ' s1.Position stays below 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A full match returns without adding, so the set never receives a
                                ' duplicate; the Finally block still closes both streams.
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
            ' Reached when the namespace is absent from the set or no existing schema matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShippingMethodsRatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingMethodsRatesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShippingMethodsRates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set explicitly only when the source table
            ' differs from its DataSet; otherwise the values are left to come from whichever
            ' DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than by reference.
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
            ' Base deserialization restores the columns, and InitVars then rebinds the cached
            ' column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_ShippingRateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field that InitClass or InitVars set; it is Nothing until one of
                ' them has run.
                Return Me._shippingRateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._smIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SM_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._smNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SM_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me._smDescColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) hides this property from designer property grids; the value is
                ' simply the row count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShippingMethodsRatesRow
            Get
                ' An index outside 0 to Count-1 throws, and the cast assumes the row was created
                ' by this table.
                Return CType(Me.Rows(index),ShippingMethodsRatesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShippingMethodsRatesRow(ByVal row As ShippingMethodsRatesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
