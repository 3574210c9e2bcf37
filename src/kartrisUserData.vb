Partial Public Class kartrisUserData
    
    Partial Public Class CustomerDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnOne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CustomerGroupiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnTwo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AffiliateCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnThree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnFour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SignupDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnFive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SignupIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnSix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_ConfirmationDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnSeven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_ConfirmationIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnEight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_RandomKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnNine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnTen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ML_SendMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnEleven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_IsAffiliateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnTwelve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_TempPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnThirteen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_TempPasswordExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnFourteen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AccountHolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._unmappedColumnFifteen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerDetailsRow
            Get
                Return CType(Me.Rows(index),CustomerDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomerDetailsRow(ByVal row As CustomerDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomerDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me._unmappedColumnOne = MyBase.Columns("U_Approved")
            Me._unmappedColumnTwo = MyBase.Columns("U_CustomerGroupiD")
            Me._unmappedColumnThree = MyBase.Columns("U_AffiliateCommission")
            Me._unmappedColumnFour = MyBase.Columns("U_LanguageID")
            Me._unmappedColumnFive = MyBase.Columns("U_ML_SignupDateTime")
            Me._unmappedColumnSix = MyBase.Columns("U_ML_SignupIP")
            Me._unmappedColumnSeven = MyBase.Columns("U_ML_ConfirmationDateTime")
            Me._unmappedColumnEight = MyBase.Columns("U_ML_ConfirmationIP")
            Me._unmappedColumnNine = MyBase.Columns("U_ML_RandomKey")
            Me._unmappedColumnTen = MyBase.Columns("U_ML_Format")
            Me._unmappedColumnEleven = MyBase.Columns("U_ML_SendMail")
            Me._unmappedColumnTwelve = MyBase.Columns("U_IsAffiliate")
            Me._unmappedColumnThirteen = MyBase.Columns("U_TempPassword")
            Me._unmappedColumnFourteen = MyBase.Columns("U_TempPasswordExpiry")
            Me._unmappedColumnFifteen = MyBase.Columns("U_AccountHolderName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("U_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._emailAddressColumn = New Global.System.Data.DataColumn("U_EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._emailAddressColumn)
            Me._telephoneColumn = New Global.System.Data.DataColumn("U_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._telephoneColumn)
            Me._passwordColumn = New Global.System.Data.DataColumn("U_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._passwordColumn)
            Me._customerDiscountColumn = New Global.System.Data.DataColumn("U_CustomerDiscount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerDiscountColumn)
            Me._defBillingAddressIdColumn = New Global.System.Data.DataColumn("U_DefBillingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._defBillingAddressIdColumn)
            Me._defShippingAddressIdColumn = New Global.System.Data.DataColumn("U_DefShippingAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._defShippingAddressIdColumn)
            Me._cardholderEuVatNumColumn = New Global.System.Data.DataColumn("U_CardholderEUVATNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cardholderEuVatNumColumn)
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
            Me._affiliateIdColumn = New Global.System.Data.DataColumn("U_AffiliateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._affiliateIdColumn)
            Me._unmappedColumnOne = New Global.System.Data.DataColumn("U_Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnOne)
            Me._unmappedColumnTwo = New Global.System.Data.DataColumn("U_CustomerGroupiD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnTwo)
            Me._unmappedColumnThree = New Global.System.Data.DataColumn("U_AffiliateCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnThree)
            Me._unmappedColumnFour = New Global.System.Data.DataColumn("U_LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnFour)
            Me._unmappedColumnFive = New Global.System.Data.DataColumn("U_ML_SignupDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnFive)
            Me._unmappedColumnSix = New Global.System.Data.DataColumn("U_ML_SignupIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnSix)
            Me._unmappedColumnSeven = New Global.System.Data.DataColumn("U_ML_ConfirmationDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnSeven)
            Me._unmappedColumnEight = New Global.System.Data.DataColumn("U_ML_ConfirmationIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnEight)
            Me._unmappedColumnNine = New Global.System.Data.DataColumn("U_ML_RandomKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnNine)
            Me._unmappedColumnTen = New Global.System.Data.DataColumn("U_ML_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnTen)
            Me._unmappedColumnEleven = New Global.System.Data.DataColumn("U_ML_SendMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnEleven)
            Me._unmappedColumnTwelve = New Global.System.Data.DataColumn("U_IsAffiliate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnTwelve)
            Me._unmappedColumnThirteen = New Global.System.Data.DataColumn("U_TempPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnThirteen)
            Me._unmappedColumnFourteen = New Global.System.Data.DataColumn("U_TempPasswordExpiry", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnFourteen)
            Me._unmappedColumnFifteen = New Global.System.Data.DataColumn("U_AccountHolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unmappedColumnFifteen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
        End Sub
    End Class
    
    Partial Public Class CustomerGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomerGroupsRow(ByVal row As CustomerGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomerGroupsRow() As CustomerGroupsRow
            Return CType(Me.NewRow,CustomerGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomerGroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomerGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomerGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._cgIdColumn = MyBase.Columns("CG_ID")
            Me._langIdColumn = MyBase.Columns("LANG_ID")
            Me._cgNameColumn = MyBase.Columns("CG_Name")
            Me._cgDiscountColumn = MyBase.Columns("CG_Discount")
            Me._cgLiveColumn = MyBase.Columns("CG_Live")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me._cgIdColumn.AllowDBNull = false
        End Sub
    End Class
    
    Partial Public Class CustomerGroupsRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._customerGroupsTable = CType(Me.Table,CustomerGroupsDataTable)
        End Sub
    End Class
End Class
