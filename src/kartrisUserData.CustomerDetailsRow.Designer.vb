Option Strict Off
Option Explicit On

Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_AffiliateID() As Integer
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_AffiliateIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346155), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_AffiliateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346110), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_CustomerGroupiD() As Integer
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_CustomerGroupiDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389345932), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_CustomerGroupiDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_AffiliateCommission() As Single
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_AffiliateCommissionColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389345887), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_AffiliateCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_LanguageID() As Integer
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_LanguageIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389345850), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_SignupDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_SignupDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346698), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_SignupDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_SignupIP() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_SignupIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346655), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_SignupIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_ConfirmationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_ConfirmationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346610), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_ConfirmationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_ConfirmationIP() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_ConfirmationIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346445), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_ConfirmationIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_RandomKey() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_RandomKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346406), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_RandomKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_Format() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_FormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389346360), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_ML_SendMail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_ML_SendMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389343109), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_ML_SendMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_IsAffiliate() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_IsAffiliateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389343064), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_IsAffiliateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_TempPassword() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_TempPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389343015), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_TempPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_TempPasswordExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_TempPasswordExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389342969), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_TempPasswordExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property U_AccountHolderName() As String
            Get
                Try 
                    Return CType(Me(Me._customerDetailsTable.U_AccountHolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringResolver.Lookup(-1389342801), e)
                End Try
            End Get
            Set
                Me(Me._customerDetailsTable.U_AccountHolderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_EmailAddressNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_EmailAddressNull()
            Me(Me._customerDetailsTable.U_EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_TelephoneNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_TelephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_TelephoneNull()
            Me(Me._customerDetailsTable.U_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_PasswordNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_PasswordNull()
            Me(Me._customerDetailsTable.U_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_CustomerDiscountNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_CustomerDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_CustomerDiscountNull()
            Me(Me._customerDetailsTable.U_CustomerDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_DefBillingAddressIDNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_DefBillingAddressIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_DefBillingAddressIDNull()
            Me(Me._customerDetailsTable.U_DefBillingAddressIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_DefShippingAddressIDNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_DefShippingAddressIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetU_DefShippingAddressIDNull()
            Me(Me._customerDetailsTable.U_DefShippingAddressIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsU_CardholderEUVATNumNull() As Boolean
            Return Me.IsNull(Me._customerDetailsTable.U_CardholderEUVATNumColumn)
        End Function
        
    End Class
    
End Class
