Partial Public Class kartrisShippingData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DestinationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DestinationsRow)
        
        Public Event DestinationsRowChanged As DestinationsRowChangeEventHandler
        
        Public Event DestinationsRowDeleting As DestinationsRowChangeEventHandler
        
        Public Event DestinationsRowDeleted As DestinationsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDestinationsRow(ByVal row As DestinationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDestinationsRow(ByVal D_ID As Short, ByVal LANG_ID As Byte, ByVal D_Name As String, ByVal D_ShippingZoneID As Byte, ByVal D_Tax As Single, ByVal D_ISOCode As String, ByVal D_ISOCode3Letter As String, ByVal D_ISOCodeNumeric As Short, ByVal D_Live As Boolean, ByVal D_Region As String) As DestinationsRow
            Dim rowDestinationsRow As DestinationsRow = CType(Me.NewRow,DestinationsRow)
            Dim columnValuesArray() As Object = New Object() {D_ID, LANG_ID, D_Name, D_ShippingZoneID, D_Tax, D_ISOCode, D_ISOCode3Letter, D_ISOCodeNumeric, D_Live, D_Region}
            rowDestinationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDestinationsRow)
            Return rowDestinationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DestinationsDataTable = CType(MyBase.Clone,DestinationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DestinationsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._dIdColumn = MyBase.Columns("D_ID")
            Me._langIdColumn = MyBase.Columns("LANG_ID")
            Me._dNameColumn = MyBase.Columns("D_Name")
            Me._dShippingZoneIdColumn = MyBase.Columns("D_ShippingZoneID")
            Me._dTaxColumn = MyBase.Columns("D_Tax")
            Me._dIsoCodeColumn = MyBase.Columns("D_ISOCode")
            Me._dIsoCode3LetterColumn = MyBase.Columns("D_ISOCode3Letter")
            Me._dIsoCodeNumericColumn = MyBase.Columns("D_ISOCodeNumeric")
            Me._dLiveColumn = MyBase.Columns("D_Live")
            Me._dRegionColumn = MyBase.Columns("D_Region")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me._dIdColumn = New Global.System.Data.DataColumn("D_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dIdColumn)
            Me._langIdColumn = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._dNameColumn = New Global.System.Data.DataColumn("D_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dNameColumn)
            Me._dShippingZoneIdColumn = New Global.System.Data.DataColumn("D_ShippingZoneID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dShippingZoneIdColumn)
            Me._dTaxColumn = New Global.System.Data.DataColumn("D_Tax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dTaxColumn)
            Me._dIsoCodeColumn = New Global.System.Data.DataColumn("D_ISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dIsoCodeColumn)
            Me._dIsoCode3LetterColumn = New Global.System.Data.DataColumn("D_ISOCode3Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dIsoCode3LetterColumn)
            Me._dIsoCodeNumericColumn = New Global.System.Data.DataColumn("D_ISOCodeNumeric", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dIsoCodeNumericColumn)
            Me._dLiveColumn = New Global.System.Data.DataColumn("D_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dLiveColumn)
            Me._dRegionColumn = New Global.System.Data.DataColumn("D_Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dRegionColumn)
            Me._dNameColumn.MaxLength = 2147483647
            Me._dIsoCodeColumn.MaxLength = 2
            Me._dIsoCode3LetterColumn.MaxLength = 3
            Me._dRegionColumn.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDestinationsRow() As DestinationsRow
            Return CType(Me.NewRow,DestinationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DestinationsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DestinationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DestinationsRowChangedEvent) Is Nothing) Then
                RaiseEvent DestinationsRowChanged(Me, New DestinationsRowChangeEvent(CType(e.Row,DestinationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DestinationsRowChangingEvent) Is Nothing) Then
                RaiseEvent DestinationsRowChanging(Me, New DestinationsRowChangeEvent(CType(e.Row,DestinationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DestinationsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DestinationsRowDeleted(Me, New DestinationsRowChangeEvent(CType(e.Row,DestinationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DestinationsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DestinationsRowDeleting(Me, New DestinationsRowChangeEvent(CType(e.Row,DestinationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDestinationsRow(ByVal row As DestinationsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisShippingData = New kartrisShippingData()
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
            attribute2.FixedValue = "DestinationsDataTable"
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
    Partial Public Class DestinationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._destinationsTable = CType(Me.Table,DestinationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ID() As Short
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.D_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ID' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.D_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.LANG_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG_ID' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Name() As String
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.D_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Name' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.D_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ShippingZoneID() As Byte
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.D_ShippingZoneIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ShippingZoneID' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.D_ShippingZoneIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Tax() As Single
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.D_TaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Tax' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.D_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ISOCode() As String
            Get
                Try 
                    Return CType(Me(Me._destinationsTable.D_ISOCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ISOCode' in table 'Destinations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._destinationsTable.D_ISOCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
