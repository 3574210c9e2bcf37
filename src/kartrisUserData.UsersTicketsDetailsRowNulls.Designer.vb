Option Strict Off
Option Explicit On

Partial Public Class kartrisUserData
    Inherits Global.System.Data.DataSet

    Partial Public Class UsersTicketsDetailsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserTicketsNull() As Boolean
            Return Me.IsNull(Me._dataTable.UserTicketsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserTicketsNull()
            Me(Me._dataTable.UserTicketsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserMessagesNull() As Boolean
            Return Me.IsNull(Me._dataTable.UserMessagesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserMessagesNull()
            Me(Me._dataTable.UserMessagesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTicketsNull() As Boolean
            Return Me.IsNull(Me._dataTable.TotalTicketsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTicketsNull()
            Me(Me._dataTable.TotalTicketsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalMessagesNull() As Boolean
            Return Me.IsNull(Me._dataTable.TotalMessagesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalMessagesNull()
            Me(Me._dataTable.TotalMessagesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTimeNull() As Boolean
            Return Me.IsNull(Me._dataTable.TotalTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTimeNull()
            Me(Me._dataTable.TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersTicketsDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private _detailsRow As UsersTicketsDetailsRow

        Private _rowAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsersTicketsDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._detailsRow = row
            Me._rowAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsersTicketsDetailsRow
            Get
                Return Me._detailsRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Public Delegate Sub CustomerDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerDetailsRowChangeEvent)

    Public Delegate Sub CustomerGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerGroupsRowChangeEvent)

    Public Delegate Sub SuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As SuppliersRowChangeEvent)

    Public Delegate Sub UserDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserDetailsRowChangeEvent)

    Public Delegate Sub UsersTicketsDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersTicketsDetailsRowChangeEvent)
End Class
