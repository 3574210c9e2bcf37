Partial Public Class kartrisShippingData
    
    ''' <summary>
    ''' These delegates give each table's typed row events a handler signature whose second argument
    ''' is that table's own event class rather than DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub DestinationsRowChangeEventHandler(ByVal sender As Object, ByVal e As DestinationsRowChangeEvent)
    
    Public Delegate Sub ShippingMethodsRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingMethodsRowChangeEvent)
    
    Public Delegate Sub ShippingMethodsRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingMethodsRatesRowChangeEvent)
    
    ''' <summary>
    ''' ShippingRatesDataTable below declares its four events with this type and raises
    ''' ShippingRatesRowChanged.
    ''' </summary>
    Public Delegate Sub ShippingRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingRatesRowChangeEvent)
    
    Public Delegate Sub ShippingZonesRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingZonesRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShippingZonesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are fixed by the constructor and only read afterwards; no member here
        ''' changes them.
        ''' </summary>
        Private _changedRow As ShippingZonesRow
        
        ''' <summary>
        ''' One of the DataRowAction values, e.g. Add for a new row or Delete for a removal.
        ''' </summary>
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShippingZonesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the row reference itself, so Row gives handlers the live row and its current
            ' values, not a snapshot.
            Me._changedRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShippingZonesRow
            Get
                Return Me._changedRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShippingMethodsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same shape as the zones argument, typed to ShippingMethodsRow so handlers read its
        ''' columns without a cast.
        ''' </summary>
        Private _changedRow As ShippingMethodsRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShippingMethodsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShippingMethodsRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    Partial Public Class ShippingRatesDataTable
        
        ''' <summary>
        ''' Column fields set by InitClass for a new table and by InitVars after deserialization;
        ''' the S_...Column properties return them and give Nothing until one of the two has run.
        ''' </summary>
        Private _sIdColumn As Global.System.Data.DataColumn
        
        Private _sShippingMethodIdColumn As Global.System.Data.DataColumn
        
        Private _sShippingZoneIdColumn As Global.System.Data.DataColumn
        
        Private _sBoundaryColumn As Global.System.Data.DataColumn
        
        Private _sShippingRateColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShippingRates"
            ' InitClass runs between BeginInit and EndInit, so the table leaves its initializing
            ' state only once all five columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Builds an empty typed table that takes over the settings of an existing one; no
            ' columns or rows are copied here.
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, as its DataSet's settings are compared
            ' here; case sensitivity, locale and namespace are copied only when the source
            ' overrides its dataset's value, so inherited settings stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, e.g. en-GB against en-US.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and capacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Deserialization restores the columns but not these field references, so InitVars
            ' finds them again by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_ShippingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sShippingMethodIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_ShippingZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sShippingZoneIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_BoundaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sBoundaryColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_ShippingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sShippingRateColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShippingRatesRow
            Get
                ' An index outside 0 to Count - 1 throws; the cast holds because this table
                ' creates its rows as ShippingRatesRow.
                Return CType(Me.Rows(index),ShippingRatesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' ShippingRatesRowChanged is raised from the OnRowChanged override below; the base
        ''' DataTable also raises its untyped RowChanged.
        ''' </summary>
        Public Event ShippingRatesRowChanging As ShippingRatesRowChangeEventHandler
        
        Public Event ShippingRatesRowChanged As ShippingRatesRowChangeEventHandler
        
        Public Event ShippingRatesRowDeleting As ShippingRatesRowChangeEventHandler
        
        Public Event ShippingRatesRowDeleted As ShippingRatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShippingRatesRow(ByVal row As ShippingRatesRow)
            ' The row must come from this table's NewShippingRatesRow; Rows.Add throws for a row
            ' that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShippingRatesRow() As ShippingRatesRow
            ' NewRow builds the row through NewRowFromBuilder, which makes the cast succeed; the
            ' row stays detached until added.
            Return CType(Me.NewRow,ShippingRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call this, so their results are ShippingRatesDataTable too.
            Return New ShippingRatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShippingRatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to create arrays of.
            Return GetType(ShippingRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged handlers run before the typed
            ' event.
            MyBase.OnRowChanged(e)
            ' ShippingRatesRowChangedEvent is the event's backing field; when no handler is
            ' attached it is Nothing and no argument object is built.
            If (Not (Me.ShippingRatesRowChangedEvent) Is Nothing) Then
                ' The DataRowAction is passed on unchanged, e.g. Add after Rows.Add or Change
                ' after a value is set.
                RaiseEvent ShippingRatesRowChanged(Me, New ShippingRatesRowChangeEvent(CType(e.Row,ShippingRatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Name lookups return Nothing for a column the table lacks, so each name here must
            ' match InitClass exactly.
            Me._sIdColumn = MyBase.Columns("S_ID")
            Me._sShippingMethodIdColumn = MyBase.Columns("S_ShippingMethodID")
            Me._sShippingZoneIdColumn = MyBase.Columns("S_ShippingZoneID")
            Me._sBoundaryColumn = MyBase.Columns("S_Boundary")
            Me._sShippingRateColumn = MyBase.Columns("S_ShippingRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' No key or AllowDBNull is set below, so any column may hold DBNull and repeated S_ID
            ' values are accepted; the three ID columns are Byte, 0 to 255, and assigning 256
            ' fails.
            Me._sIdColumn = New Global.System.Data.DataColumn("S_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sIdColumn)
            Me._sShippingMethodIdColumn = New Global.System.Data.DataColumn("S_ShippingMethodID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sShippingMethodIdColumn)
            Me._sShippingZoneIdColumn = New Global.System.Data.DataColumn("S_ShippingZoneID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sShippingZoneIdColumn)
            ' Boundary and rate are Single, so decimal values such as 0.1 are stored only
            ' approximately.
            Me._sBoundaryColumn = New Global.System.Data.DataColumn("S_Boundary", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sBoundaryColumn)
            Me._sShippingRateColumn = New Global.System.Data.DataColumn("S_ShippingRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sShippingRateColumn)
        End Sub
    End Class
End Class
