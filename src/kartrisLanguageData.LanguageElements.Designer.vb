Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageElementsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguageElementsRow)
        
        Public Event LanguageElementsRowDeleted As LanguageElementsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLanguageElementsRow(ByVal row As LanguageElementsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLanguageElementsRow(ByVal LE_LanguageID As Byte, ByVal LE_TypeID As Byte, ByVal LE_FieldID As Byte, ByVal LE_ParentID As Long, ByVal LE_Value As String) As LanguageElementsRow
            Dim rowLanguageElementsRow As LanguageElementsRow = CType(Me.NewRow,LanguageElementsRow)
            Dim columnValuesArray() As Object = New Object() {LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Value}
            rowLanguageElementsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguageElementsRow)
            Return rowLanguageElementsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LanguageElementsDataTable = CType(MyBase.Clone,LanguageElementsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LanguageElementsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._languageIdColumn = MyBase.Columns(StringResolver.Lookup(-1389358115))
            Me._typeIdColumn = MyBase.Columns(StringResolver.Lookup(-1389257796))
            Me._fieldIdColumn = MyBase.Columns(StringResolver.Lookup(-1389358135))
            Me._parentIdColumn = MyBase.Columns(StringResolver.Lookup(-1389257812))
            Me._valueColumn = MyBase.Columns(StringResolver.Lookup(-1389359050))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._languageIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389358115), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._languageIdColumn)
            Me._typeIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389257796), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeIdColumn)
            Me._fieldIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389358135), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fieldIdColumn)
            Me._parentIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389257812), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._parentIdColumn)
            Me._valueColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389359050), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me._valueColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLanguageElementsRow() As LanguageElementsRow
            Return CType(Me.NewRow,LanguageElementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LanguageElementsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LanguageElementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LanguageElementsRowChangedEvent) Is Nothing) Then
                RaiseEvent LanguageElementsRowChanged(Me, New LanguageElementsRowChangeEvent(CType(e.Row,LanguageElementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LanguageElementsRowChangingEvent) Is Nothing) Then
                RaiseEvent LanguageElementsRowChanging(Me, New LanguageElementsRowChangeEvent(CType(e.Row,LanguageElementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LanguageElementsRowDeletedEvent) Is Nothing) Then
                RaiseEvent LanguageElementsRowDeleted(Me, New LanguageElementsRowChangeEvent(CType(e.Row,LanguageElementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LanguageElementsRowDeletingEvent) Is Nothing) Then
                RaiseEvent LanguageElementsRowDeleting(Me, New LanguageElementsRowChangeEvent(CType(e.Row,LanguageElementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLanguageElementsRow(ByVal row As LanguageElementsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisLanguageData = New kartrisLanguageData()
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
            attribute2.FixedValue = StringResolver.Lookup(-1389257830)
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
    Public Class LanguageElementsRow
        Inherits Global.System.Data.DataRow
        
        Private _languageElementsTable As LanguageElementsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._languageElementsTable = CType(Me.Table,LanguageElementsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LE_LanguageID() As Byte
            Get
                Try 
                    Return CType(Me(Me._languageElementsTable.LE_LanguageIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389258388), e)
                End Try
            End Get
            Set
                Me(Me._languageElementsTable.LE_LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LE_TypeID() As Byte
            Get
                Try 
                    Return CType(Me(Me._languageElementsTable.LE_TypeIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389258342), e)
                End Try
            End Get
            Set
                Me(Me._languageElementsTable.LE_TypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LE_FieldID() As Byte
            Get
                Try 
                    Return CType(Me(Me._languageElementsTable.LE_FieldIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389258292), e)
                End Try
            End Get
            Set
                Me(Me._languageElementsTable.LE_FieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LE_ParentID() As Long
            Get
                Try 
                    Return CType(Me(Me._languageElementsTable.LE_ParentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389263233), e)
                End Try
            End Get
            Set
                Me(Me._languageElementsTable.LE_ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LE_Value() As String
            Get
                Try 
                    Return CType(Me(Me._languageElementsTable.LE_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389263185), e)
                End Try
            End Get
            Set
                Me(Me._languageElementsTable.LE_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLE_LanguageIDNull() As Boolean
            Return Me.IsNull(Me._languageElementsTable.LE_LanguageIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLE_LanguageIDNull()
            Me(Me._languageElementsTable.LE_LanguageIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLE_TypeIDNull() As Boolean
            Return Me.IsNull(Me._languageElementsTable.LE_TypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLE_TypeIDNull()
            Me(Me._languageElementsTable.LE_TypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLE_FieldIDNull() As Boolean
            Return Me.IsNull(Me._languageElementsTable.LE_FieldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLE_FieldIDNull()
            Me(Me._languageElementsTable.LE_FieldIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLE_ParentIDNull() As Boolean
            Return Me.IsNull(Me._languageElementsTable.LE_ParentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLE_ParentIDNull()
            Me(Me._languageElementsTable.LE_ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLE_ValueNull() As Boolean
            Return Me.IsNull(Me._languageElementsTable.LE_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLE_ValueNull()
            Me(Me._languageElementsTable.LE_ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LanguageElementsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As LanguageElementsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LanguageElementsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LanguageElementsRow
            Get
                Return Me._row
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
