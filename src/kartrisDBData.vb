Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the site search. The search procedures' result columns are hidden
'''names, so the table takes its columns from what Fill hands it.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlRootAttribute("kartrisDBData")> _
Partial Public Class kartrisDBData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The dataset's one table, made in the constructor; Search returns this same instance each
    ''' time.
    ''' </summary>
    Private tableSearch As SearchDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' Kept equal to the XmlRoot name declared on the class.
        Me.DataSetName = "kartrisDBData"
        Me.tableSearch = New SearchDataTable()
        ' Adding it to Tables ties the table to this dataset; with no columns defined, Fill under
        ' the adapter's default missing-schema action adds one per result column.
        MyBase.Tables.Add(Me.tableSearch)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Search() As SearchDataTable
        Get
            Return Me.tableSearch
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class SearchDataTable
        Inherits Global.System.Data.TypedTableBase(Of SearchRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' Search is the name under which Tables finds it.
            Me.TableName = "Search"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialized data; this class
            ' has no column fields to reattach.
            MyBase.New(info, context)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSearchRow() As SearchRow
            ' NewRow goes through NewRowFromBuilder below, so the cast to SearchRow succeeds.
            Return CType(Me.NewRow, SearchRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddSearchRow(ByVal row As SearchRow)
            ' Rows.Add throws for a row that belongs to another table, so add rows made by
            ' NewSearchRow.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy use this, so copies keep the SearchDataTable type.
            Return New SearchDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SearchRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Declares SearchRow as the row type to the base table.
            Return GetType(SearchRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SearchRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Being Friend, the constructor leaves NewSearchRow as the way for other assemblies to
            ' get a row.
            MyBase.New(rb)
        End Sub
    End Class
End Class
