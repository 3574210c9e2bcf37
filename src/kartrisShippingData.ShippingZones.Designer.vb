Option Strict Off
Option Explicit On

Partial Public Class kartrisShippingData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingZonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingZonesRow)
        
        Public Event ShippingZonesRowChanged As ShippingZonesRowChangeEventHandler
        
        Public Event ShippingZonesRowDeleting As ShippingZonesRowChangeEventHandler
        
        Public Event ShippingZonesRowDeleted As ShippingZonesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShippingZonesRow(ByVal row As ShippingZonesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShippingZonesRow(ByVal SZ_ID As Byte, ByVal LANG_ID As Byte, ByVal SZ_Name As String, ByVal SZ_Live As Boolean, ByVal SZ_OrderByValue As Byte) As ShippingZonesRow
            Dim rowShippingZonesRow As ShippingZonesRow = CType(Me.NewRow,ShippingZonesRow)
            Dim columnValuesArray() As Object = New Object() {SZ_ID, LANG_ID, SZ_Name, SZ_Live, SZ_OrderByValue}
            rowShippingZonesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShippingZonesRow)
            Return rowShippingZonesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShippingZonesDataTable = CType(MyBase.Clone,ShippingZonesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShippingZonesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._szIdColumn = MyBase.Columns(StringResolver.Lookup(-1389359438))
            Me._langIdColumn = MyBase.Columns(StringResolver.Lookup(-1389316444))
            Me._szNameColumn = MyBase.Columns(StringResolver.Lookup(-1389359450))
            Me._szLiveColumn = MyBase.Columns(StringResolver.Lookup(-1389267182))
            Me._szOrderByValueColumn = MyBase.Columns(StringResolver.Lookup(-1389267196))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._szIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389359438), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._szIdColumn)
            Me._langIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389316444), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._szNameColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389359450), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._szNameColumn)
            Me._szLiveColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389267182), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._szLiveColumn)
            Me._szOrderByValueColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389267196), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._szOrderByValueColumn)
            Me._szNameColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShippingZonesRow() As ShippingZonesRow
            Return CType(Me.NewRow,ShippingZonesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShippingZonesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShippingZonesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShippingZonesRowChangedEvent) Is Nothing) Then
                RaiseEvent ShippingZonesRowChanged(Me, New ShippingZonesRowChangeEvent(CType(e.Row,ShippingZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShippingZonesRowChangingEvent) Is Nothing) Then
                RaiseEvent ShippingZonesRowChanging(Me, New ShippingZonesRowChangeEvent(CType(e.Row,ShippingZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShippingZonesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShippingZonesRowDeleted(Me, New ShippingZonesRowChangeEvent(CType(e.Row,ShippingZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShippingZonesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShippingZonesRowDeleting(Me, New ShippingZonesRowChangeEvent(CType(e.Row,ShippingZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShippingZonesRow(ByVal row As ShippingZonesRow)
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
            attribute2.FixedValue = StringResolver.Lookup(-1389267090)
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
    Partial Public Class ShippingZonesRow
        Inherits Global.System.Data.DataRow
        
        Private _parentTable As ShippingZonesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._parentTable = CType(Me.Table,ShippingZonesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SZ_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._parentTable.SZ_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389268149), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.SZ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._parentTable.LANG_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389268094), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SZ_Name() As String
            Get
                Try 
                    Return CType(Me(Me._parentTable.SZ_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389268933), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.SZ_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SZ_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.SZ_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389268880), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.SZ_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SZ_OrderByValue() As Byte
            Get
                Try 
                    Return CType(Me(Me._parentTable.SZ_OrderByValueColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389268823), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.SZ_OrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSZ_IDNull() As Boolean
            Return Me.IsNull(Me._parentTable.SZ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSZ_IDNull()
            Me(Me._parentTable.SZ_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_IDNull() As Boolean
            Return Me.IsNull(Me._parentTable.LANG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_IDNull()
            Me(Me._parentTable.LANG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSZ_NameNull() As Boolean
            Return Me.IsNull(Me._parentTable.SZ_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSZ_NameNull()
            Me(Me._parentTable.SZ_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
