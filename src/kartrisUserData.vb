Partial Public Class kartrisUserData
    
    Partial Public Class CustomerDetailsDataTable
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars set; until one of them
        ''' has run it returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._approvedColumn
            End Get
        End Property
        
        ''' <summary>
        ''' U_CustomerGroupiD is Integer, the same type as CG_ID in CustomerGroupsDataTable, so a
        ''' value moves between them without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CustomerGroupiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerGroupIdColumn
            End Get
        End Property
        
        ''' <summary>
        ''' The column is Single, so a commission such as 0.1 is held only approximately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AffiliateCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._affiliateCommissionColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Integer here, whereas LANG_ID in CustomerGroupsDataTable is Byte: a value of 300 fits
        ''' this column but would be rejected there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._languageIdColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Sign-up and confirmation each have a DateTime column and a String column for the IP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SignupDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlSignupDateTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SignupIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlSignupIpColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Confirmation time and IP mirror the sign-up pair above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_ConfirmationDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlConfirmationDateTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_ConfirmationIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlConfirmationIpColumn
            End Get
        End Property
        
        ''' <summary>
        ''' The random key is kept as text; the table sets no length or uniqueness on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_RandomKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlRandomKeyColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Format is free text; the table does not limit it to any set of values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlFormatColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean flag; like every column here except U_ID it accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SendMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mlSendMailColumn
            End Get
        End Property
        
        ''' <summary>
        ''' U_IsAffiliate is a Boolean apart from the Integer U_AffiliateID; the table does not
        ''' check that the two agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_IsAffiliateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._isAffiliateColumn
            End Get
        End Property
        
        ''' <summary>
        ''' The temporary password and its DateTime expiry are separate columns, and nothing in the
        ''' table ties a value in one to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_TempPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tempPasswordColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_TempPasswordExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tempPasswordExpiryColumn
            End Get
        End Property
        
        ''' <summary>
        ''' The last of the 30 columns, both in InitClass and in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AccountHolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._accountHolderNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The row count, 0 for an empty table.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerDetailsRow
            Get
                ' An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),CustomerDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomerDetailsRow(ByVal row As CustomerDetailsRow)
            ' Adding checks the U_ID rules set in InitClass: a DBNull U_ID throws
            ' NoNullAllowedException and a second row with, say, U_ID 5 throws
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call this, so their results keep the CustomerDetailsDataTable type.
            Return New CustomerDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Reattaches the 30 column fields to columns already in the table by name; it adds
            ' none, and a name the table lacks leaves its field Nothing.
            Me._idColumn = MyBase.Columns("U_ID")
            Me._emailAddressColumn = MyBase.Columns("U_EmailAddress")
            Me._telephoneColumn = MyBase.Columns("U_Telephone")
            Me._passwordColumn = MyBase.Columns("U_Password")
            Me._customerDiscountColumn = MyBase.Columns("U_CustomerDiscount")
            Me._defBillingAddressIdColumn = MyBase.Columns("U_DefBillingAddressID")
            Me._defShippingAddressIdColumn = MyBase.Columns("U_DefShippingAddressID")
            Me._cardholderEuVatNumColumn = MyBase.Columns("U_CardholderEUVATNum")
            Me._cardNumberColumn = MyBase.Columns("U_Card_Number")
            Me._cardTypeColumn = MyBase.Columns("U_Card_Type")
            Me._cardStartDateColumn = MyBase.Columns("U_Card_StartDate")
            Me._cardExpiryColumn = MyBase.Columns("U_Card_Expiry")
            Me._cardIssueNumberColumn = MyBase.Columns("U_Card_IssueNumber")
            Me._cardSecurityNumberColumn = MyBase.Columns("U_Card_SecurityNumber")
            Me._affiliateIdColumn = MyBase.Columns("U_AffiliateID")
            Me._approvedColumn = MyBase.Columns("U_Approved")
            Me._customerGroupIdColumn = MyBase.Columns("U_CustomerGroupiD")
            Me._affiliateCommissionColumn = MyBase.Columns("U_AffiliateCommission")
            Me._languageIdColumn = MyBase.Columns("U_LanguageID")
            Me._mlSignupDateTimeColumn = MyBase.Columns("U_ML_SignupDateTime")
            Me._mlSignupIpColumn = MyBase.Columns("U_ML_SignupIP")
            Me._mlConfirmationDateTimeColumn = MyBase.Columns("U_ML_ConfirmationDateTime")
            Me._mlConfirmationIpColumn = MyBase.Columns("U_ML_ConfirmationIP")
            Me._mlRandomKeyColumn = MyBase.Columns("U_ML_RandomKey")
            Me._mlFormatColumn = MyBase.Columns("U_ML_Format")
            Me._mlSendMailColumn = MyBase.Columns("U_ML_SendMail")
            Me._isAffiliateColumn = MyBase.Columns("U_IsAffiliate")
            Me._tempPasswordColumn = MyBase.Columns("U_TempPassword")
            Me._tempPasswordExpiryColumn = MyBase.Columns("U_TempPasswordExpiry")
            Me._accountHolderNameColumn = MyBase.Columns("U_AccountHolderName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' U_ID is Integer; InitClass ends by making it the key.
            Me._idColumn = New Global.System.Data.DataColumn("U_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            ' E-mail, telephone and password are plain String columns with no length limit set.
            Me._emailAddressColumn = New Global.System.Data.DataColumn("U_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._emailAddressColumn)
            Me._telephoneColumn = New Global.System.Data.DataColumn("U_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._telephoneColumn)
            Me._passwordColumn = New Global.System.Data.DataColumn("U_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._passwordColumn)
            ' The customer discount is Single, like CG_Discount in CustomerGroupsDataTable.
            Me._customerDiscountColumn = New Global.System.Data.DataColumn("U_CustomerDiscount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerDiscountColumn)
            ' The default address IDs are Integer and nullable; the table links them to no other
            ' table.
            Me._defBillingAddressIdColumn = New Global.System.Data.DataColumn("U_DefBillingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._defBillingAddressIdColumn)
            Me._defShippingAddressIdColumn = New Global.System.Data.DataColumn("U_DefShippingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._defShippingAddressIdColumn)
            Me._cardholderEuVatNumColumn = New Global.System.Data.DataColumn("U_CardholderEUVATNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardholderEuVatNumColumn)
            ' All card fields, including start date and expiry, are String, so the table does no
            ' date or number checking on them.
            Me._cardNumberColumn = New Global.System.Data.DataColumn("U_Card_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardNumberColumn)
            Me._cardTypeColumn = New Global.System.Data.DataColumn("U_Card_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardTypeColumn)
            Me._cardStartDateColumn = New Global.System.Data.DataColumn("U_Card_StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardStartDateColumn)
            Me._cardExpiryColumn = New Global.System.Data.DataColumn("U_Card_Expiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardExpiryColumn)
            Me._cardIssueNumberColumn = New Global.System.Data.DataColumn("U_Card_IssueNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardIssueNumberColumn)
            Me._cardSecurityNumberColumn = New Global.System.Data.DataColumn("U_Card_SecurityNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardSecurityNumberColumn)
            ' The affiliate ID is Integer and may be DBNull.
            Me._affiliateIdColumn = New Global.System.Data.DataColumn("U_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._affiliateIdColumn)
            ' Approved is Boolean; a DBNull there is a third state besides True and False.
            Me._approvedColumn = New Global.System.Data.DataColumn("U_Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._approvedColumn)
            Me._customerGroupIdColumn = New Global.System.Data.DataColumn("U_CustomerGroupiD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerGroupIdColumn)
            Me._affiliateCommissionColumn = New Global.System.Data.DataColumn("U_AffiliateCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._affiliateCommissionColumn)
            Me._languageIdColumn = New Global.System.Data.DataColumn("U_LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._languageIdColumn)
            Me._mlSignupDateTimeColumn = New Global.System.Data.DataColumn("U_ML_SignupDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlSignupDateTimeColumn)
            Me._mlSignupIpColumn = New Global.System.Data.DataColumn("U_ML_SignupIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlSignupIpColumn)
            Me._mlConfirmationDateTimeColumn = New Global.System.Data.DataColumn("U_ML_ConfirmationDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlConfirmationDateTimeColumn)
            Me._mlConfirmationIpColumn = New Global.System.Data.DataColumn("U_ML_ConfirmationIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlConfirmationIpColumn)
            ' The random key and format are String.
            Me._mlRandomKeyColumn = New Global.System.Data.DataColumn("U_ML_RandomKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlRandomKeyColumn)
            Me._mlFormatColumn = New Global.System.Data.DataColumn("U_ML_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlFormatColumn)
            ' SendMail and IsAffiliate are Boolean.
            Me._mlSendMailColumn = New Global.System.Data.DataColumn("U_ML_SendMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mlSendMailColumn)
            Me._isAffiliateColumn = New Global.System.Data.DataColumn("U_IsAffiliate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isAffiliateColumn)
            Me._tempPasswordColumn = New Global.System.Data.DataColumn("U_TempPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tempPasswordColumn)
            ' The expiry is DateTime, the password itself String.
            Me._tempPasswordExpiryColumn = New Global.System.Data.DataColumn("U_TempPasswordExpiry", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tempPasswordExpiryColumn)
            Me._accountHolderNameColumn = New Global.System.Data.DataColumn("U_AccountHolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountHolderNameColumn)
            ' Passing True as isPrimaryKey makes U_ID the table's PrimaryKey, so Rows.Find looks
            ' rows up by it, e.g. Rows.Find(5).
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            ' With AllowDBNull False a row must have a U_ID before it is added.
            Me._idColumn.AllowDBNull = false
            ' Marks the column unique, which the constraint already enforces: one row per U_ID.
            Me._idColumn.Unique = true
        End Sub
    End Class
    
    Partial Public Class CustomerGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomerGroupsRow(ByVal row As CustomerGroupsRow)
            ' The row must come from this table's NewCustomerGroupsRow; Rows.Add throws for a row
            ' already in a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomerGroupsRow() As CustomerGroupsRow
            ' NewRow builds through NewRowFromBuilder below, so the cast to CustomerGroupsRow
            ' succeeds; the row stays detached until added.
            Return CType(Me.NewRow,CustomerGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call this to keep the CustomerGroupsDataTable type.
            Return New CustomerGroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Each row this table makes is a CustomerGroupsRow, whose constructor takes this table
            ' as its owner.
            Return New CustomerGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to build arrays of.
            Return GetType(CustomerGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Finds the five column fields by name after deserialization; a name the table lacks
            ' leaves its field Nothing.
            Me._cgIdColumn = MyBase.Columns("CG_ID")
            Me._langIdColumn = MyBase.Columns("LANG_ID")
            Me._cgNameColumn = MyBase.Columns("CG_Name")
            Me._cgDiscountColumn = MyBase.Columns("CG_Discount")
            Me._cgLiveColumn = MyBase.Columns("CG_Live")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' CG_ID is Integer, LANG_ID Byte (0 to 255), CG_Discount Single and CG_Live Boolean.
            Me._cgIdColumn = New Global.System.Data.DataColumn("CG_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cgIdColumn)
            Me._langIdColumn = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._cgNameColumn = New Global.System.Data.DataColumn("CG_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cgNameColumn)
            Me._cgDiscountColumn = New Global.System.Data.DataColumn("CG_Discount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cgDiscountColumn)
            Me._cgLiveColumn = New Global.System.Data.DataColumn("CG_Live", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cgLiveColumn)
            ' Only CG_ID refuses DBNull; InitClass adds no unique constraint, so two rows may
            ' share a CG_ID.
            Me._cgIdColumn.AllowDBNull = false
        End Sub
    End Class
    
    Partial Public Class CustomerGroupsRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owner as CustomerGroupsDataTable; the cast succeeds because that table's
            ' NewRowFromBuilder creates these rows.
            Me._customerGroupsTable = CType(Me.Table,CustomerGroupsDataTable)
        End Sub
    End Class
End Class
