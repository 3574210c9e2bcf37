Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomerDetailsRow() As CustomerDetailsRow
            Return CType(Me.NewRow,CustomerDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomerDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomerDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomerDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomerDetailsRowChanged(Me, New CustomerDetailsRowChangeEvent(CType(e.Row,CustomerDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomerDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomerDetailsRowChanging(Me, New CustomerDetailsRowChangeEvent(CType(e.Row,CustomerDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomerDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomerDetailsRowDeleted(Me, New CustomerDetailsRowChangeEvent(CType(e.Row,CustomerDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomerDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomerDetailsRowDeleting(Me, New CustomerDetailsRowChangeEvent(CType(e.Row,CustomerDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomerDetailsRow(ByVal row As CustomerDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "CustomerDetailsDataTable"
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
    Partial Public Class CustomerDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private _customerDetailsTable As CustomerDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._customerDetailsTable = CType(Me.Table,CustomerDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ID() As Integer
            Get
                Return CType(Me(Me._customerDetailsTable.U_IDColumn),Integer)
            End Get
            Set
                Me(Me._customerDetailsTable.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_EmailAddress' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Telephone() As String
            Get
                If Me.IsU_TelephoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._customerDetailsTable.U_TelephoneColumn),String)
                End If
            End Get
            Set
                Me(Me._customerDetailsTable.U_TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Password() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Password' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_CustomerDiscount() As Single
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_CustomerDiscountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CustomerDiscount' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_CustomerDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_DefBillingAddressID() As Integer
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_DefBillingAddressIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefBillingAddressID' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_DefBillingAddressIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_DefShippingAddressID() As Integer
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_DefShippingAddressIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_DefShippingAddressID' in table 'CustomerDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_DefShippingAddressIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_CardholderEUVATNum() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_CardholderEUVATNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_CardholderEUVATNum' in table 'CustomerDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_CardholderEUVATNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_Number() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Number' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_Type() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Type' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_StartDate() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_StartDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_StartDate' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_Expiry() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_ExpiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_Expiry' in table 'CustomerDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_ExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_IssueNumber() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_IssueNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_IssueNumber' in table 'CustomerDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_IssueNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Card_SecurityNumber() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_Card_SecurityNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'U_Card_SecurityNumber' in table 'CustomerDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_Card_SecurityNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
