Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SuppliersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUP_Name() As String
            Get
                Try 
                    Return CType(Me(Me._suppliersTable.SUP_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._suppliersTable.SUP_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUP_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me._suppliersTable.SUP_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._suppliersTable.SUP_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUP_NameNull() As Boolean
            Return Me.IsNull(Me._suppliersTable.SUP_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUP_NameNull()
            Me(Me._suppliersTable.SUP_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUP_LiveNull() As Boolean
            Return Me.IsNull(Me._suppliersTable.SUP_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUP_LiveNull()
            Me(Me._suppliersTable.SUP_LiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SuppliersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changeRow As SuppliersRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SuppliersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changeRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SuppliersRow
            Get
                Return Me._changeRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UserDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserDetailsRow)
        
        Private _customerDiscountColumn As Global.System.Data.DataColumn
        
        Private _defBillingAddressIDColumn As Global.System.Data.DataColumn
        
        Private _defShippingAddressIDColumn As Global.System.Data.DataColumn
        
        Private _affiliateIDColumn As Global.System.Data.DataColumn
        
        Private _approvedColumn As Global.System.Data.DataColumn
        
        Private _affiliateCommissionColumn As Global.System.Data.DataColumn
        
        Private _languageIDColumn As Global.System.Data.DataColumn
        
        Private _customerGroupIDColumn As Global.System.Data.DataColumn
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _isAffiliateColumn As Global.System.Data.DataColumn
        
        Private _tempPasswordColumn As Global.System.Data.DataColumn
        
        Private _tempPasswordExpiryColumn As Global.System.Data.DataColumn
        
        Private _accountHolderNameColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserDetails"
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            MyBase.New(info, context)
            Me.InitColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CustomerDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerDiscountColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_DefBillingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._defBillingAddressIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_DefShippingAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._defShippingAddressIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AffiliateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._affiliateIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._approvedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AffiliateCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._affiliateCommissionColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._languageIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerGroupIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_IsAffiliateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._isAffiliateColumn
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property U_AccountHolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._accountHolderNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserDetailsRow
            Get
                Return CType(Me.Rows(index),UserDetailsRow)
            End Get
        End Property
        
        '''<summary>
        '''Occurs when [table] row is changing.
        '''</summary>
        Public Event UserDetailsRowChanging As UserDetailsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when [table] row is changed.
        '''</summary>
        Public Event UserDetailsRowChanged As UserDetailsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when [table] row is being deleted.
        '''</summary>
        Public Event UserDetailsRowDeleting As UserDetailsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when [table] row is deleted.
        '''</summary>
        Public Event UserDetailsRowDeleted As UserDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUserDetailsRow(ByVal row As UserDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUserDetailsRow(ByVal U_CustomerDiscount As Single, ByVal U_DefBillingAddressID As Integer, ByVal U_DefShippingAddressID As Integer, ByVal U_AffiliateID As Integer, ByVal U_Approved As Boolean, ByVal U_AffiliateCommission As Single, ByVal U_LanguageID As Integer, ByVal U_CustomerGroupID As Integer, ByVal U_IsAffiliate As Boolean, ByVal U_TempPassword As String, ByVal U_TempPasswordExpiry As Date, ByVal U_AccountHolderName As String) As UserDetailsRow
            Dim rowUserDetailsRow As UserDetailsRow = CType(Me.NewRow,UserDetailsRow)
            Dim columnValuesArray() As Object = New Object() {U_CustomerDiscount, U_DefBillingAddressID, U_DefShippingAddressID, U_AffiliateID, U_Approved, U_AffiliateCommission, U_LanguageID, U_CustomerGroupID, Nothing, U_IsAffiliate, U_TempPassword, U_TempPasswordExpiry, U_AccountHolderName}
            rowUserDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserDetailsRow)
            Return rowUserDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByU_ID(ByVal U_ID As Integer) As UserDetailsRow
            Return CType(Me.Rows.Find(New Object() {U_ID}),UserDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserDetailsDataTable = CType(MyBase.Clone,UserDetailsDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserDetailsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me._customerDiscountColumn = MyBase.Columns("U_CustomerDiscount")
            Me._defBillingAddressIDColumn = MyBase.Columns("U_DefBillingAddressID")
            Me._defShippingAddressIDColumn = MyBase.Columns("U_DefShippingAddressID")
            Me._affiliateIDColumn = MyBase.Columns("U_AffiliateID")
            Me._approvedColumn = MyBase.Columns("U_Approved")
            Me._affiliateCommissionColumn = MyBase.Columns("U_AffiliateCommission")
            Me._languageIDColumn = MyBase.Columns("U_LanguageID")
            Me._customerGroupIDColumn = MyBase.Columns("U_CustomerGroupID")
            Me._idColumn = MyBase.Columns("U_ID")
            Me._isAffiliateColumn = MyBase.Columns("U_IsAffiliate")
            Me._tempPasswordColumn = MyBase.Columns("U_TempPassword")
            Me._tempPasswordExpiryColumn = MyBase.Columns("U_TempPasswordExpiry")
            Me._accountHolderNameColumn = MyBase.Columns("U_AccountHolderName")
        End Sub
        
    End Class
    
End Class
