Partial Public Class kartrisVersionsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VersionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VersionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_QuantityWarnLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._quantityWarnLevelColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_LiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._liveColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_DownLoadInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._downLoadInfoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_DownloadTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._downloadTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_OrderByValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._orderByValueColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_RRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._rrpColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_CustomerGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerGroupIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_CustomizationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customizationTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_CustomizationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customizationDescColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_CustomizationCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customizationCostColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VersionsRow
            Get
                Return CType(Me.Rows(index),VersionsRow)
            End Get
        End Property
        
        Public Event VersionsRowChanging As VersionsRowChangeEventHandler
        
        Public Event VersionsRowChanged As VersionsRowChangeEventHandler
        
        Public Event VersionsRowDeleting As VersionsRowChangeEventHandler
        
        Public Event VersionsRowDeleted As VersionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVersionsRow(ByVal row As VersionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVersionsRow( _
                    ByVal V_ID As Long,  _
                    ByVal LANG_ID As Byte,  _
                    ByVal V_Name As String,  _
                    ByVal V_Desc As String,  _
                    ByVal V_CodeNumber As String,  _
                    ByVal V_ProductID As Integer,  _
                    ByVal V_Price As Single,  _
                    ByVal V_Tax As Byte,  _
                    ByVal V_Weight As Single,  _
                    ByVal V_DeliveryTime As Byte,  _
                    ByVal V_Quantity As Short,  _
                    ByVal V_QuantityWarnLevel As Short,  _
                    ByVal V_Live As Boolean,  _
                    ByVal V_DownLoadInfo As String,  _
                    ByVal V_DownloadType As String,  _
                    ByVal V_OrderByValue As Short,  _
                    ByVal V_RRP As Single,  _
                    ByVal V_Type As String,  _
                    ByVal V_CustomerGroupID As Short,  _
                    ByVal V_CustomizationType As String,  _
                    ByVal V_CustomizationDesc As String,  _
                    ByVal V_CustomizationCost As Single) As VersionsRow
            Dim rowVersionsRow As VersionsRow = CType(Me.NewRow,VersionsRow)
            Dim columnValuesArray() As Object = New Object() {V_ID, LANG_ID, V_Name, V_Desc, V_CodeNumber, V_ProductID, V_Price, V_Tax, V_Weight, V_DeliveryTime, V_Quantity, V_QuantityWarnLevel, V_Live, V_DownLoadInfo, V_DownloadType, V_OrderByValue, V_RRP, V_Type, V_CustomerGroupID, V_CustomizationType, V_CustomizationDesc, V_CustomizationCost}
            rowVersionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVersionsRow)
            Return rowVersionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VersionsDataTable = CType(MyBase.Clone,VersionsDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VersionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns(StringResolver.Lookup(-1389318402))
            Me._langIdColumn = MyBase.Columns(StringResolver.Lookup(-1389316444))
            Me._nameColumn = MyBase.Columns(StringResolver.Lookup(-1389318482))
            Me._descColumn = MyBase.Columns(StringResolver.Lookup(-1389318493))
            Me._codeNumberColumn = MyBase.Columns(StringResolver.Lookup(-1389298138))
            Me._productIdColumn = MyBase.Columns(StringResolver.Lookup(-1389248984))
            Me._priceColumn = MyBase.Columns(StringResolver.Lookup(-1389318516))
            Me._taxColumn = MyBase.Columns(StringResolver.Lookup(-1389356677))
            Me._vWeightColumn = MyBase.Columns(StringResolver.Lookup(-1389356689))
            Me._deliveryTimeColumn = MyBase.Columns(StringResolver.Lookup(-1389356718))
            Me._quantityColumn = MyBase.Columns(StringResolver.Lookup(-1389324113))
            Me._quantityWarnLevelColumn = MyBase.Columns(StringResolver.Lookup(-1389324215))
            Me._liveColumn = MyBase.Columns(StringResolver.Lookup(-1389356770))
            Me._downLoadInfoColumn = MyBase.Columns(StringResolver.Lookup(-1389361796))
            Me._downloadTypeColumn = MyBase.Columns(StringResolver.Lookup(-1389356609))
            Me._orderByValueColumn = MyBase.Columns(StringResolver.Lookup(-1389249002))
            Me._rrpColumn = MyBase.Columns(StringResolver.Lookup(-1389356706))
            Me._typeColumn = MyBase.Columns(StringResolver.Lookup(-1389356755))
            Me._customerGroupIdColumn = MyBase.Columns(StringResolver.Lookup(-1389356781))
            Me._customizationTypeColumn = MyBase.Columns(StringResolver.Lookup(-1389323384))
            Me._customizationDescColumn = MyBase.Columns(StringResolver.Lookup(-1389323316))
            Me._customizationCostColumn = MyBase.Columns(StringResolver.Lookup(-1389323290))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub CreateColumns()
            Me._idColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389318402), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._langIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389316444), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389318482), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._descColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389318493), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descColumn)
            Me._codeNumberColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389298138), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeNumberColumn)
            Me._productIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389248984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._productIdColumn)
            Me._priceColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389318516), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._priceColumn)
            Me._taxColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356677), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._taxColumn)
            Me._vWeightColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356689), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._vWeightColumn)
            Me._deliveryTimeColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356718), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._deliveryTimeColumn)
            Me._quantityColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389324113), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantityColumn)
            Me._quantityWarnLevelColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389324215), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantityWarnLevelColumn)
            Me._liveColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356770), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._liveColumn)
            Me._downLoadInfoColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389361796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._downLoadInfoColumn)
            Me._downloadTypeColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356609), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._downloadTypeColumn)
            Me._orderByValueColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389249002), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._orderByValueColumn)
            Me._rrpColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356706), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rrpColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356755), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._customerGroupIdColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389356781), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerGroupIdColumn)
            Me._customizationTypeColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389323384), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customizationTypeColumn)
            Me._customizationDescColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389323316), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customizationDescColumn)
            Me._customizationCostColumn = New Global.System.Data.DataColumn(StringResolver.Lookup(-1389323290), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customizationCostColumn)
            Me._nameColumn.MaxLength = 2147483647
            Me._descColumn.MaxLength = 2147483647
            Me._codeNumberColumn.MaxLength = 25
            Me._downLoadInfoColumn.MaxLength = 255
            Me._downloadTypeColumn.MaxLength = 1
            Me._typeColumn.MaxLength = 1
            Me._customizationTypeColumn.MaxLength = 1
            Me._customizationDescColumn.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVersionsRow() As VersionsRow
            Return CType(Me.NewRow,VersionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VersionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VersionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VersionsRowChanged(Me, New VersionsRowChangeEvent(CType(e.Row,VersionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VersionsRowChanging(Me, New VersionsRowChangeEvent(CType(e.Row,VersionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VersionsRowDeleted(Me, New VersionsRowChangeEvent(CType(e.Row,VersionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VersionsRowDeleting(Me, New VersionsRowChangeEvent(CType(e.Row,VersionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVersionsRow(ByVal row As VersionsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
