Option Strict Off
Option Explicit On

Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersTicketsDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersTicketsDetailsRow)
        
        Public Event UsersTicketsDetailsRowDeleted As UsersTicketsDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddUsersTicketsDetailsRow(ByVal row As UsersTicketsDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddUsersTicketsDetailsRow(ByVal U_EmailAddress As String, ByVal UserTickets As Integer, ByVal UserMessages As Integer, ByVal TotalTickets As Long, ByVal TotalMessages As Long, ByVal TotalTime As Integer) As UsersTicketsDetailsRow
            Dim rowUsersTicketsDetailsRow As UsersTicketsDetailsRow = CType(Me.NewRow,UsersTicketsDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, U_EmailAddress, UserTickets, UserMessages, TotalTickets, TotalMessages, TotalTime}
            rowUsersTicketsDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersTicketsDetailsRow)
            Return rowUsersTicketsDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersTicketsDetailsDataTable = CType(MyBase.Clone,UsersTicketsDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersTicketsDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me._userIdColumn = MyBase.Columns("UserID")
            Me._emailAddressColumn = MyBase.Columns("U_EmailAddress")
            Me._userTicketsColumn = MyBase.Columns("UserTickets")
            Me._userMessagesColumn = MyBase.Columns("UserMessages")
            Me._totalTicketsColumn = MyBase.Columns("TotalTickets")
            Me._totalMessagesColumn = MyBase.Columns("TotalMessages")
            Me._totalTimeColumn = MyBase.Columns("TotalTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me._userIdColumn = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userIdColumn)
            Me._emailAddressColumn = New Global.System.Data.DataColumn("U_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._emailAddressColumn)
            Me._userTicketsColumn = New Global.System.Data.DataColumn("UserTickets", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userTicketsColumn)
            Me._userMessagesColumn = New Global.System.Data.DataColumn("UserMessages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userMessagesColumn)
            Me._totalTicketsColumn = New Global.System.Data.DataColumn("TotalTickets", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._totalTicketsColumn)
            Me._totalMessagesColumn = New Global.System.Data.DataColumn("TotalMessages", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._totalMessagesColumn)
            Me._totalTimeColumn = New Global.System.Data.DataColumn("TotalTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._totalTimeColumn)
            Me._userIdColumn.AutoIncrement = true
            Me._userIdColumn.AutoIncrementSeed = -1
            Me._userIdColumn.AutoIncrementStep = -1
            Me._userIdColumn.ReadOnly = true
            Me._emailAddressColumn.MaxLength = 100
            Me._userTicketsColumn.ReadOnly = true
            Me._userMessagesColumn.ReadOnly = true
            Me._totalTicketsColumn.ReadOnly = true
            Me._totalMessagesColumn.ReadOnly = true
            Me._totalTimeColumn.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewUsersTicketsDetailsRow() As UsersTicketsDetailsRow
            Return CType(Me.NewRow,UsersTicketsDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersTicketsDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersTicketsDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersTicketsDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersTicketsDetailsRowChanged(Me, New UsersTicketsDetailsRowChangeEvent(CType(e.Row,UsersTicketsDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersTicketsDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersTicketsDetailsRowChanging(Me, New UsersTicketsDetailsRowChangeEvent(CType(e.Row,UsersTicketsDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersTicketsDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersTicketsDetailsRowDeleted(Me, New UsersTicketsDetailsRowChangeEvent(CType(e.Row,UsersTicketsDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersTicketsDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersTicketsDetailsRowDeleting(Me, New UsersTicketsDetailsRowChangeEvent(CType(e.Row,UsersTicketsDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveUsersTicketsDetailsRow(ByVal row As UsersTicketsDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisUserData = New kartrisUserData()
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
            attribute2.FixedValue = "UsersTicketsDetailsDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersTicketsDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private _dataTable As UsersTicketsDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._dataTable = CType(Me.Table,UsersTicketsDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.U_EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.U_EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserTickets() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.UserTicketsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.UserTicketsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserMessages() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.UserMessagesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.UserMessagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalTickets() As Long
            Get
                Try 
                    Return CType(Me(Me._dataTable.TotalTicketsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.TotalTicketsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalMessages() As Long
            Get
                Try 
                    Return CType(Me(Me._dataTable.TotalMessagesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.TotalMessagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalTime() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.TotalTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error replacing protected characters with wildcards", e)
                End Try
            End Get
            Set
                Me(Me._dataTable.TotalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me._dataTable.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserIDNull()
            Me(Me._dataTable.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_EmailAddressNull() As Boolean
            Return Me.IsNull(Me._dataTable.U_EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_EmailAddressNull()
            Me(Me._dataTable.U_EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
