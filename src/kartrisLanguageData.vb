' Holds a typed in-memory table of the fields defined for each language element type: two byte
' IDs, three strings capped at 50 characters and three Boolean flags. When the table is built
' fresh, InitClass creates the columns and caches them in private fields. After deserialization or
' cloning, InitVars finds those columns again by name, and the typed column properties read from
' these fields. Rows are added or removed through the Rows collection, and the overridden
' row-change hooks pass each base DataTable notification on to handlers of the matching typed
' event.
Partial Public Class kartrisLanguageData
    Inherits DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class LanguageElementTypeFieldsDataTable
        Inherits TypedTableBase(Of LanguageElementTypeFieldsRow)

        ''' <summary>
        ''' Each column field is set in one of two ways: InitClass sets it when it creates the
        ''' column, and InitVars sets it when it looks the column up by name. The read-only Column
        ''' properties return these fields, so they stay Nothing until one of the two has run.
        ''' </summary>
        Private _letIdColumn As DataColumn

        Private _lefnIdColumn As DataColumn

        Private _lefnNameColumn As DataColumn

        Private _lefnDisplayTextColumn As DataColumn

        Private _lefnIsMandatoryColumn As DataColumn

        Private _lefnCssClassColumn As DataColumn

        Private _lefnIsMultiLineColumn As DataColumn

        Private _lefnUseHtmlEditorColumn As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' The table name comes from StringResolver.Lookup with a fixed key and is not a
            ' literal. Wrapping InitClass in BeginInit/EndInit builds the schema as one
            ' initialization batch.
            Me.TableName = StringResolver.Lookup(-1389258670)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning DataSet, so in every other case the values inherited from the DataSet stay in
            ' effect. The source table must belong to a DataSet, because table.DataSet is
            ' dereferenced here. Columns and rows are not copied.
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
            ' The base constructor restores the serialized columns and data. InitVars then binds
            ' the cached fields to those restored columns; without this step every Column property
            ' would return Nothing.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LET_IDColumn() As DataColumn
            Get
                Return Me._letIdColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_IDColumn() As DataColumn
            Get
                Return Me._lefnIdColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_NameColumn() As DataColumn
            Get
                Return Me._lefnNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_DisplayTextColumn() As DataColumn
            Get
                Return Me._lefnDisplayTextColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_IsMandatoryColumn() As DataColumn
            Get
                Return Me._lefnIsMandatoryColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_CssClassColumn() As DataColumn
            Get
                Return Me._lefnCssClassColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_IsMultiLineColumn() As DataColumn
            Get
                Return Me._lefnIsMultiLineColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LEFN_UseHTMLEditorColumn() As DataColumn
            Get
                Return Me._lefnUseHtmlEditorColumn
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count counts every row in the collection, and that includes rows marked
                ' Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LanguageElementTypeFieldsRow
            Get
                ' The cast works because NewRowFromBuilder makes every row of this table a
                ' LanguageElementTypeFieldsRow. An index outside 0 to Count-1 throws.
                Return CType(Me.Rows(index), LanguageElementTypeFieldsRow)
            End Get
        End Property

        ''' <summary>
        ''' Each of these four events is raised from the matching OnRow override, after the base
        ''' DataTable has processed the change.
        ''' </summary>
        Public Event LanguageElementTypeFieldsRowChanging As LanguageElementTypeFieldsRowChangeEventHandler

        Public Event LanguageElementTypeFieldsRowChanged As LanguageElementTypeFieldsRowChangeEventHandler

        Public Event LanguageElementTypeFieldsRowDeleting As LanguageElementTypeFieldsRowChangeEventHandler

        Public Event LanguageElementTypeFieldsRowDeleted As LanguageElementTypeFieldsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddLanguageElementTypeFieldsRow(ByVal row As LanguageElementTypeFieldsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function AddLanguageElementTypeFieldsRow(ByVal LET_ID As Byte, ByVal LEFN_ID As Byte, ByVal LEFN_Name As String, ByVal LEFN_DisplayText As String, ByVal LEFN_IsMandatory As Boolean, ByVal LEFN_CssClass As String, ByVal LEFN_IsMultiLine As Boolean, ByVal LEFN_UseHTMLEditor As Boolean) As LanguageElementTypeFieldsRow
            Dim rowLanguageElementTypeFieldsRow As LanguageElementTypeFieldsRow = CTYPE(Me.NewRow, LanguageElementTypeFieldsRow)
            ' The array positions must follow the order of the columns added in InitClass. For
            ' example, LET_ID = 3 and LEFN_ID = 7 fill columns 0 and 1, and LEFN_UseHTMLEditor
            ' fills column 7. Because the IDs are Byte parameters, they are limited to 0 through
            ' 255.
            Dim columnValuesArray() As Object = New Object() {LET_ID, LEFN_ID, LEFN_Name, LEFN_DisplayText, LEFN_IsMandatory, LEFN_CssClass, LEFN_IsMultiLine, LEFN_UseHTMLEditor}
            ' When ItemArray is assigned, the column types and the 50-character MaxLength on the
            ' three string columns are checked. A string of 51 characters throws here, before the
            ' row is added.
            rowLanguageElementTypeFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguageElementTypeFieldsRow)
            Return rowLanguageElementTypeFieldsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As LanguageElementTypeFieldsDataTable = CTYPE(MyBase.Clone, LanguageElementTypeFieldsDataTable)
            ' The clone has its own Columns collection. InitVars looks up those columns by name,
            ' so that the clone's Column properties refer to the clone's own columns.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and related DataTable operations call this to create an instance of
            ' the typed subclass rather than a plain DataTable.
            Return New LanguageElementTypeFieldsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Each lookup is by column name, so these strings must match the names used in
            ' InitClass exactly. A name that is not found leaves its field set to Nothing.
            Me._letIdColumn = Me.Columns("LET_ID")
            Me._lefnIdColumn = Me.Columns("LEFN_ID")
            Me._lefnNameColumn = Me.Columns("LEFN_Name")
            Me._lefnDisplayTextColumn = Me.Columns("LEFN_DisplayText")
            Me._lefnIsMandatoryColumn = Me.Columns("LEFN_IsMandatory")
            Me._lefnCssClassColumn = Me.Columns("LEFN_CssClass")
            Me._lefnIsMultiLineColumn = Me.Columns("LEFN_IsMultiLine")
            Me._lefnUseHtmlEditorColumn = Me.Columns("LEFN_UseHTMLEditor")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the positions used by ItemArray in
            ' AddLanguageElementTypeFieldsRow. MappingType.Element writes each value as a child
            ' XML element when the table is serialized.
            Me._letIdColumn = New DataColumn("LET_ID", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._letIdColumn)
            Me._lefnIdColumn = New DataColumn("LEFN_ID", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnIdColumn)
            Me._lefnNameColumn = New DataColumn("LEFN_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnNameColumn)
            Me._lefnDisplayTextColumn = New DataColumn("LEFN_DisplayText", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnDisplayTextColumn)
            Me._lefnIsMandatoryColumn = New DataColumn("LEFN_IsMandatory", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnIsMandatoryColumn)
            Me._lefnCssClassColumn = New DataColumn("LEFN_CssClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnCssClassColumn)
            Me._lefnIsMultiLineColumn = New DataColumn("LEFN_IsMultiLine", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnIsMultiLineColumn)
            Me._lefnUseHtmlEditorColumn = New DataColumn("LEFN_UseHTMLEditor", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me._lefnUseHtmlEditorColumn)
            ' Only the three string columns have a length limit. Assigning a value longer than 50
            ' characters to any of them raises an ArgumentException.
            Me._lefnNameColumn.MaxLength = 50
            Me._lefnDisplayTextColumn.MaxLength = 50
            Me._lefnCssClassColumn.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewLanguageElementTypeFieldsRow() As LanguageElementTypeFieldsRow
            ' The new row is detached. It takes on the column defaults but is not part of Rows
            ' until it is passed to AddLanguageElementTypeFieldsRow.
            Return CTYPE(Me.NewRow, LanguageElementTypeFieldsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this override, which is why the CType casts elsewhere in the class can
            ' treat every row as a LanguageElementTypeFieldsRow.
            Return New LanguageElementTypeFieldsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LanguageElementTypeFieldsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so DataTable.RowChanged subscribers are notified before
            ' the typed event is raised with the row cast to its typed form.
            MyBase.OnRowChanged(e)
            If (Not (Me.LanguageElementTypeFieldsRowChangedEvent) Is Nothing) Then
                RaiseEvent LanguageElementTypeFieldsRowChanged(Me, New LanguageElementTypeFieldsRowChangeEvent(CTYPE(e.Row, LanguageElementTypeFieldsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging is raised before the change is committed. An exception thrown by any
            ' handler cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LanguageElementTypeFieldsRowChangingEvent) Is Nothing) Then
                RaiseEvent LanguageElementTypeFieldsRowChanging(Me, New LanguageElementTypeFieldsRowChangeEvent(CTYPE(e.Row, LanguageElementTypeFieldsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time RowDeleted is raised, the row is already in the Deleted state, so
            ' reading its current values throws. Handlers must read the Original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LanguageElementTypeFieldsRowDeletedEvent) Is Nothing) Then
                RaiseEvent LanguageElementTypeFieldsRowDeleted(Me, New LanguageElementTypeFieldsRowChangeEvent(CTYPE(e.Row, LanguageElementTypeFieldsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting is raised while the row's values can still be read, which makes it the
            ' place to inspect data that is about to be deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LanguageElementTypeFieldsRowDeletingEvent) Is Nothing) Then
                RaiseEvent LanguageElementTypeFieldsRowDeleting(Me, New LanguageElementTypeFieldsRowChangeEvent(CTYPE(e.Row, LanguageElementTypeFieldsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveLanguageElementTypeFieldsRow(ByVal row As LanguageElementTypeFieldsRow)
            ' Rows.Remove takes the row out of the collection at once, and no Deleted state is
            ' kept. Because of this, a later update that relies on change tracking will not see
            ' the removal, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
