Option Strict Off
Option Explicit On

Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_CardholderEUVATNumNull()
            Me(Me._customerDetailsTable.U_CardholderEUVATNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_NumberNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_NumberNull()
            Me(Me._customerDetailsTable.U_Card_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_TypeNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_TypeNull()
            Me(Me._customerDetailsTable.U_Card_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_StartDateNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_StartDateNull()
            Me(Me._customerDetailsTable.U_Card_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_ExpiryNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_ExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_ExpiryNull()
            Me(Me._customerDetailsTable.U_Card_ExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_IssueNumberNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_IssueNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_IssueNumberNull()
            Me(Me._customerDetailsTable.U_Card_IssueNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_Card_SecurityNumberNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_Card_SecurityNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_Card_SecurityNumberNull()
            Me(Me._customerDetailsTable.U_Card_SecurityNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_AffiliateIDNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_AffiliateIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_AffiliateIDNull()
            Me(Me._customerDetailsTable.U_AffiliateIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ApprovedNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ApprovedNull()
            Me(Me._customerDetailsTable.U_ApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_CustomerGroupiDNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_CustomerGroupiDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_CustomerGroupiDNull()
            Me(Me._customerDetailsTable.U_CustomerGroupiDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_AffiliateCommissionNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_AffiliateCommissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_AffiliateCommissionNull()
            Me(Me._customerDetailsTable.U_AffiliateCommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_LanguageIDNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_LanguageIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_LanguageIDNull()
            Me(Me._customerDetailsTable.U_LanguageIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_SignupDateTimeNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_SignupDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_SignupDateTimeNull()
            Me(Me._customerDetailsTable.U_ML_SignupDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_SignupIPNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_SignupIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_SignupIPNull()
            Me(Me._customerDetailsTable.U_ML_SignupIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_ConfirmationDateTimeNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_ConfirmationDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_ConfirmationDateTimeNull()
            Me(Me._customerDetailsTable.U_ML_ConfirmationDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_ConfirmationIPNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_ConfirmationIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_ConfirmationIPNull()
            Me(Me._customerDetailsTable.U_ML_ConfirmationIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_RandomKeyNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_RandomKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_RandomKeyNull()
            Me(Me._customerDetailsTable.U_ML_RandomKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_FormatNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_FormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_FormatNull()
            Me(Me._customerDetailsTable.U_ML_FormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_ML_SendMailNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_ML_SendMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_ML_SendMailNull()
            Me(Me._customerDetailsTable.U_ML_SendMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_IsAffiliateNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_IsAffiliateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_IsAffiliateNull()
            Me(Me._customerDetailsTable.U_IsAffiliateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_TempPasswordNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_TempPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_TempPasswordNull()
            Me(Me._customerDetailsTable.U_TempPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_TempPasswordExpiryNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_TempPasswordExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_TempPasswordExpiryNull()
            Me(Me._customerDetailsTable.U_TempPasswordExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_AccountHolderNameNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_AccountHolderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_AccountHolderNameNull()
            Me(Me._customerDetailsTable.U_AccountHolderNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As CustomerDetailsRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomerDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomerDetailsRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomerGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerGroupsRow)
        
        Private _cgIdColumn As Global.System.Data.DataColumn
        
        Private _langIdColumn As Global.System.Data.DataColumn
        
        Private _cgNameColumn As Global.System.Data.DataColumn
        
        Private _cgDiscountColumn As Global.System.Data.DataColumn
        
        Private _cgLiveColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389340153)
            Me.BeginInit
            Me.InitClass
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
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cgIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CG_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cgNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CG_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cgDiscountColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CG_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cgLiveColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerGroupsRow
            Get
                Return CType(Me.Rows(index),CustomerGroupsRow)
            End Get
        End Property
        
        '''<summary>
        '''Occurs when a CustomerGroupsRow is changing.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerGroupsRowChanging As CustomerGroupsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a CustomerGroupsRow has been changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerGroupsRowChanged As CustomerGroupsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a CustomerGroupsRow is being deleted.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerGroupsRowDeleting As CustomerGroupsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a CustomerGroupsRow has been deleted.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CustomerGroupsRowDeleted As CustomerGroupsRowChangeEventHandler
        
    End Class
    
End Class
