Partial Public Class kartrisVersionsData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VersionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property V_Type() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_Type' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property V_CustomerGroupID() As Short
            Get
                Try 
                    Return CType(Me(Me._table.V_CustomerGroupIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CustomerGroupID' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_CustomerGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property V_CustomizationType() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_CustomizationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CustomizationType' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_CustomizationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property V_CustomizationDesc() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_CustomizationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CustomizationDesc' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_CustomizationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property V_CustomizationCost() As Single
            Get
                Try 
                    Return CType(Me(Me._table.V_CustomizationCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CustomizationCost' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_CustomizationCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_IDNull() As Boolean
            Return Me.IsNull(Me._table.V_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_IDNull()
            Me(Me._table.V_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLANG_IDNull() As Boolean
            Return Me.IsNull(Me._table.LANG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLANG_IDNull()
            Me(Me._table.LANG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_NameNull() As Boolean
            Return Me.IsNull(Me._table.V_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_NameNull()
            Me(Me._table.V_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_DescNull() As Boolean
            Return Me.IsNull(Me._table.V_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_DescNull()
            Me(Me._table.V_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_CodeNumberNull() As Boolean
            Return Me.IsNull(Me._table.V_CodeNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_CodeNumberNull()
            Me(Me._table.V_CodeNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_ProductIDNull() As Boolean
            Return Me.IsNull(Me._table.V_ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_ProductIDNull()
            Me(Me._table.V_ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_PriceNull() As Boolean
            Return Me.IsNull(Me._table.V_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_PriceNull()
            Me(Me._table.V_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_TaxNull() As Boolean
            Return Me.IsNull(Me._table.V_TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_TaxNull()
            Me(Me._table.V_TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_WeightNull() As Boolean
            Return Me.IsNull(Me._table.V_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_WeightNull()
            Me(Me._table.V_WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_DeliveryTimeNull() As Boolean
            Return Me.IsNull(Me._table.V_DeliveryTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_DeliveryTimeNull()
            Me(Me._table.V_DeliveryTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_QuantityNull() As Boolean
            Return Me.IsNull(Me._table.V_QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_QuantityNull()
            Me(Me._table.V_QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_QuantityWarnLevelNull() As Boolean
            Return Me.IsNull(Me._table.V_QuantityWarnLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_QuantityWarnLevelNull()
            Me(Me._table.V_QuantityWarnLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_LiveNull() As Boolean
            Return Me.IsNull(Me._table.V_LiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_LiveNull()
            Me(Me._table.V_LiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_DownLoadInfoNull() As Boolean
            Return Me.IsNull(Me._table.V_DownLoadInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_DownLoadInfoNull()
            Me(Me._table.V_DownLoadInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_DownloadTypeNull() As Boolean
            Return Me.IsNull(Me._table.V_DownloadTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_DownloadTypeNull()
            Me(Me._table.V_DownloadTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_OrderByValueNull() As Boolean
            Return Me.IsNull(Me._table.V_OrderByValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_OrderByValueNull()
            Me(Me._table.V_OrderByValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_RRPNull() As Boolean
            Return Me.IsNull(Me._table.V_RRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_RRPNull()
            Me(Me._table.V_RRPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_TypeNull() As Boolean
            Return Me.IsNull(Me._table.V_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_TypeNull()
            Me(Me._table.V_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_CustomerGroupIDNull() As Boolean
            Return Me.IsNull(Me._table.V_CustomerGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_CustomerGroupIDNull()
            Me(Me._table.V_CustomerGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_CustomizationTypeNull() As Boolean
            Return Me.IsNull(Me._table.V_CustomizationTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_CustomizationTypeNull()
            Me(Me._table.V_CustomizationTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_CustomizationDescNull() As Boolean
            Return Me.IsNull(Me._table.V_CustomizationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_CustomizationDescNull()
            Me(Me._table.V_CustomizationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsV_CustomizationCostNull() As Boolean
            Return Me.IsNull(Me._table.V_CustomizationCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetV_CustomizationCostNull()
            Me(Me._table.V_CustomizationCostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VersionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As VersionsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VersionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VersionsRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    Public Delegate Sub QuantityDiscountsRowChangeEventHandler(ByVal sender As Object, ByVal e As QuantityDiscountsRowChangeEvent)
End Class
