'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UserDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserDetailsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitializeColumns()
            Me._customerDiscountColumn = New Global.System.Data.DataColumn("U_CustomerDiscount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._customerDiscountColumn)
            Me._defBillingAddressIDColumn = New Global.System.Data.DataColumn("U_DefBillingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._defBillingAddressIDColumn)
            Me._defShippingAddressIDColumn = New Global.System.Data.DataColumn("U_DefShippingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._defShippingAddressIDColumn)
            Me._affiliateIDColumn = New Global.System.Data.DataColumn("U_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._affiliateIDColumn)
            Me._approvedColumn = New Global.System.Data.DataColumn("U_Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._approvedColumn)
            Me._affiliateCommissionColumn = New Global.System.Data.DataColumn("U_AffiliateCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._affiliateCommissionColumn)
            Me._languageIDColumn = New Global.System.Data.DataColumn("U_LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._languageIDColumn)
            Me._customerGroupIDColumn = New Global.System.Data.DataColumn("U_CustomerGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._customerGroupIDColumn)
            Me._idColumn = New Global.System.Data.DataColumn("U_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._idColumn)
            Me._isAffiliateColumn = New Global.System.Data.DataColumn("U_IsAffiliate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._isAffiliateColumn)
            Me._tempPasswordColumn = New Global.System.Data.DataColumn("U_TempPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._tempPasswordColumn)
            Me._tempPasswordExpiryColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389327636), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._tempPasswordExpiryColumn)
            Me._accountHolderNameColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389339545), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._accountHolderNameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AutoIncrement = True
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = False
            Me._idColumn.ReadOnly = True
            Me._idColumn.Unique = True
            Me._tempPasswordColumn.MaxLength = 64
            Me._accountHolderNameColumn.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewUserDetailsRow() As UserDetailsRow
            Return CType(Me.NewRow, UserDetailsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserDetailsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserDetailsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UserDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowChanged(Me, New UserDetailsRowChangeEvent(CType(e.Row, UserDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UserDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowChanging(Me, New UserDetailsRowChangeEvent(CType(e.Row, UserDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UserDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowDeleted(Me, New UserDetailsRowChangeEvent(CType(e.Row, UserDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UserDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowDeleting(Me, New UserDetailsRowChangeEvent(CType(e.Row, UserDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveUserDetailsRow(ByVal row As UserDetailsRow)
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
            attribute2.FixedValue = "UserDetailsDataTable"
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

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class UserDetailsRow
        Inherits Global.System.Data.DataRow

        Private _userDetailsTable As UserDetailsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._userDetailsTable = CType(Me.Table, UserDetailsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_CustomerDiscount() As Single
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_CustomerDiscountColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_CustomerDiscount' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me._userDetailsTable.U_CustomerDiscountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_DefBillingAddressID() As Integer
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_DefBillingAddressIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_DefBillingAddressID' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_DefBillingAddressIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_DefShippingAddressID() As Integer
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_DefShippingAddressIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_DefShippingAddressID' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_DefShippingAddressIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_AffiliateID() As Integer
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_AffiliateIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_AffiliateID' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_AffiliateIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_Approved() As Boolean
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_ApprovedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_Approved' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me._userDetailsTable.U_ApprovedColumn) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_AffiliateCommission() As Single
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_AffiliateCommissionColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_AffiliateCommission' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me._userDetailsTable.U_AffiliateCommissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_LanguageID() As Integer
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_LanguageIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_LanguageID' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_LanguageIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_CustomerGroupID() As Integer
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_CustomerGroupIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_CustomerGroupID' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_CustomerGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_ID() As Integer
            Get
                Return CType(Me(Me._userDetailsTable.U_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me._userDetailsTable.U_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_IsAffiliate() As Boolean
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_IsAffiliateColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_IsAffiliate' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me._userDetailsTable.U_IsAffiliateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_TempPassword() As String
            Get
                Try
                    Return CType(Me(Me._userDetailsTable.U_TempPasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for the'U_TempPassword' column is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._userDetailsTable.U_TempPasswordColumn) = value
            End Set
        End Property

    End Class

End Class
