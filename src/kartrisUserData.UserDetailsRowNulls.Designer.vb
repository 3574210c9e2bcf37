Option Strict Off
Option Explicit On

Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet

    Partial Public Class UserDetailsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_TempPasswordExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me._userDetailsTable.U_TempPasswordExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column U_TempPasswordExpiry in table UserDetails is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._userDetailsTable.U_TempPasswordExpiryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property U_AccountHolderName() As String
            Get
                Try 
                    Return CType(Me(Me._userDetailsTable.U_AccountHolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column U_AccountHolderName in table UserDetails is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._userDetailsTable.U_AccountHolderNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_CustomerDiscountNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_CustomerDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_CustomerDiscountNull()
            Me(Me._userDetailsTable.U_CustomerDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_DefBillingAddressIDNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_DefBillingAddressIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_DefBillingAddressIDNull()
            Me(Me._userDetailsTable.U_DefBillingAddressIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_DefShippingAddressIDNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_DefShippingAddressIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_DefShippingAddressIDNull()
            Me(Me._userDetailsTable.U_DefShippingAddressIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_AffiliateIDNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_AffiliateIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_AffiliateIDNull()
            Me(Me._userDetailsTable.U_AffiliateIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_ApprovedNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_ApprovedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_ApprovedNull()
            Me(Me._userDetailsTable.U_ApprovedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_AffiliateCommissionNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_AffiliateCommissionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_AffiliateCommissionNull()
            Me(Me._userDetailsTable.U_AffiliateCommissionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_LanguageIDNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_LanguageIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_LanguageIDNull()
            Me(Me._userDetailsTable.U_LanguageIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_CustomerGroupIDNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_CustomerGroupIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_CustomerGroupIDNull()
            Me(Me._userDetailsTable.U_CustomerGroupIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_IsAffiliateNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_IsAffiliateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_IsAffiliateNull()
            Me(Me._userDetailsTable.U_IsAffiliateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_TempPasswordNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_TempPasswordColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_TempPasswordNull()
            Me(Me._userDetailsTable.U_TempPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_TempPasswordExpiryNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_TempPasswordExpiryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_TempPasswordExpiryNull()
            Me(Me._userDetailsTable.U_TempPasswordExpiryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsU_AccountHolderNameNull() As Boolean
            Return Me.IsNull(Me._userDetailsTable.U_AccountHolderNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetU_AccountHolderNameNull()
            Me(Me._userDetailsTable.U_AccountHolderNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class UserDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private _changeRow As UserDetailsRow

        Private _changeAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As UserDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changeRow = row
            Me._changeAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As UserDetailsRow
            Get
                Return Me._changeRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsersTicketsDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersTicketsDetailsRow)

        Private _userIdColumn As Global.System.Data.DataColumn

        Private _emailAddressColumn As Global.System.Data.DataColumn

        Private _userTicketsColumn As Global.System.Data.DataColumn

        Private _userMessagesColumn As Global.System.Data.DataColumn

        Private _totalTicketsColumn As Global.System.Data.DataColumn

        Private _totalMessagesColumn As Global.System.Data.DataColumn

        Private _totalTimeColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "UsersTicketsDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._userIdColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property U_EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me._emailAddressColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._userTicketsColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserMessagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._userMessagesColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._totalTicketsColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalMessagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._totalMessagesColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._totalTimeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersTicketsDetailsRow
            Get
                Return CType(Me.Rows(index),UsersTicketsDetailsRow)
            End Get
        End Property

        Public Event UsersTicketsDetailsRowChanging As UsersTicketsDetailsRowChangeEventHandler

        Public Event UsersTicketsDetailsRowChanged As UsersTicketsDetailsRowChangeEventHandler

        Public Event UsersTicketsDetailsRowDeleting As UsersTicketsDetailsRowChangeEventHandler

    End Class

End Class
