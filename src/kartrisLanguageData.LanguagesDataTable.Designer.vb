Option Strict Off
Option Explicit On

Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguagesRow)
        
        Public Event LanguagesRowChanging As LanguagesRowChangeEventHandler
        
        Public Event LanguagesRowChanged As LanguagesRowChangeEventHandler
        
        Public Event LanguagesRowDeleting As LanguagesRowChangeEventHandler
        
        Public Event LanguagesRowDeleted As LanguagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_BackNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langBackNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_FrontNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langFrontNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_SkinLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langSkinLocationColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_LiveFrontColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langLiveFrontColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_LiveBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langLiveBackColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langEmailFromColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langEmailToColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailToContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langEmailToContactColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_DateFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langDateFormatColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_DateAndTimeFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langDateAndTimeFormatColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_CultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langCultureColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_UICultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langUiCultureColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_MasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langMasterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_ThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langThemeColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LanguagesRow
            Get
                Return CType(Me.Rows(index),LanguagesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLanguagesRow(ByVal row As LanguagesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLanguagesRow( _
                    ByVal LANG_ID As Byte,  _
                    ByVal LANG_BackName As String,  _
                    ByVal LANG_FrontName As String,  _
                    ByVal LANG_SkinLocation As String,  _
                    ByVal LANG_LiveFront As Boolean,  _
                    ByVal LANG_LiveBack As Boolean,  _
                    ByVal LANG_EmailFrom As String,  _
                    ByVal LANG_EmailTo As String,  _
                    ByVal LANG_EmailToContact As String,  _
                    ByVal LANG_DateFormat As String,  _
                    ByVal LANG_DateAndTimeFormat As String,  _
                    ByVal LANG_Culture As String,  _
                    ByVal LANG_UICulture As String,  _
                    ByVal LANG_Master As String,  _
                    ByVal LANG_Theme As String) As LanguagesRow
            Dim rowLanguagesRow As LanguagesRow = CType(Me.NewRow,LanguagesRow)
            Dim columnValuesArray() As Object = New Object() {LANG_ID, LANG_BackName, LANG_FrontName, LANG_SkinLocation, LANG_LiveFront, LANG_LiveBack, LANG_EmailFrom, LANG_EmailTo, LANG_EmailToContact, LANG_DateFormat, LANG_DateAndTimeFormat, LANG_Culture, LANG_UICulture, LANG_Master, LANG_Theme}
            rowLanguagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguagesRow)
            Return rowLanguagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLANG_ID(ByVal LANG_ID As Byte) As LanguagesRow
            Return CType(Me.Rows.Find(New Object() {LANG_ID}),LanguagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LanguagesDataTable = CType(MyBase.Clone,LanguagesDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LanguagesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitializeColumns()
            Me._langIdColumn = MyBase.Columns("LANG_ID")
            Me._langBackNameColumn = MyBase.Columns("LANG_BackName")
            Me._langFrontNameColumn = MyBase.Columns("LANG_FrontName")
            Me._langSkinLocationColumn = MyBase.Columns("LANG_SkinLocation")
            Me._langLiveFrontColumn = MyBase.Columns("LANG_LiveFront")
            Me._langLiveBackColumn = MyBase.Columns("LANG_LiveBack")
            Me._langEmailFromColumn = MyBase.Columns("LANG_EmailFrom")
            Me._langEmailToColumn = MyBase.Columns("LANG_EmailTo")
            Me._langEmailToContactColumn = MyBase.Columns("LANG_EmailToContact")
            Me._langDateFormatColumn = MyBase.Columns("LANG_DateFormat")
            Me._langDateAndTimeFormatColumn = MyBase.Columns("LANG_DateAndTimeFormat")
            Me._langCultureColumn = MyBase.Columns("LANG_Culture")
            Me._langUiCultureColumn = MyBase.Columns("LANG_UICulture")
            Me._langMasterColumn = MyBase.Columns("LANG_Master")
            Me._langThemeColumn = MyBase.Columns("LANG_Theme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub BuildColumns()
            Me._langIdColumn = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._langBackNameColumn = New Global.System.Data.DataColumn("LANG_BackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langBackNameColumn)
            Me._langFrontNameColumn = New Global.System.Data.DataColumn("LANG_FrontName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langFrontNameColumn)
            Me._langSkinLocationColumn = New Global.System.Data.DataColumn("LANG_SkinLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langSkinLocationColumn)
            Me._langLiveFrontColumn = New Global.System.Data.DataColumn("LANG_LiveFront", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langLiveFrontColumn)
            Me._langLiveBackColumn = New Global.System.Data.DataColumn("LANG_LiveBack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langLiveBackColumn)
            Me._langEmailFromColumn = New Global.System.Data.DataColumn("LANG_EmailFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langEmailFromColumn)
            Me._langEmailToColumn = New Global.System.Data.DataColumn("LANG_EmailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langEmailToColumn)
            Me._langEmailToContactColumn = New Global.System.Data.DataColumn("LANG_EmailToContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langEmailToContactColumn)
            Me._langDateFormatColumn = New Global.System.Data.DataColumn("LANG_DateFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langDateFormatColumn)
            Me._langDateAndTimeFormatColumn = New Global.System.Data.DataColumn("LANG_DateAndTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langDateAndTimeFormatColumn)
            Me._langCultureColumn = New Global.System.Data.DataColumn("LANG_Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langCultureColumn)
            Me._langUiCultureColumn = New Global.System.Data.DataColumn("LANG_UICulture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langUiCultureColumn)
            Me._langMasterColumn = New Global.System.Data.DataColumn("LANG_Master", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langMasterColumn)
            Me._langThemeColumn = New Global.System.Data.DataColumn("LANG_Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langThemeColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._langIdColumn}, true))
            Me._langIdColumn.AllowDBNull = false
            Me._langIdColumn.Unique = true
            Me._langBackNameColumn.MaxLength = 50
            Me._langFrontNameColumn.MaxLength = 50
            Me._langSkinLocationColumn.MaxLength = 50
            Me._langLiveFrontColumn.AllowDBNull = false
            Me._langLiveBackColumn.AllowDBNull = false
            Me._langEmailFromColumn.MaxLength = 255
            Me._langEmailToColumn.MaxLength = 255
            Me._langEmailToContactColumn.MaxLength = 255
            Me._langDateFormatColumn.MaxLength = 50
            Me._langDateAndTimeFormatColumn.MaxLength = 50
            Me._langCultureColumn.MaxLength = 50
            Me._langUiCultureColumn.MaxLength = 50
            Me._langMasterColumn.MaxLength = 50
            Me._langThemeColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLanguagesRow() As LanguagesRow
            Return CType(Me.NewRow,LanguagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LanguagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LanguagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LanguagesRowChangedEvent) Is Nothing) Then
                RaiseEvent LanguagesRowChanged(Me, New LanguagesRowChangeEvent(CType(e.Row,LanguagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LanguagesRowChangingEvent) Is Nothing) Then
                RaiseEvent LanguagesRowChanging(Me, New LanguagesRowChangeEvent(CType(e.Row,LanguagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LanguagesRowDeletedEvent) Is Nothing) Then
                RaiseEvent LanguagesRowDeleted(Me, New LanguagesRowChangeEvent(CType(e.Row,LanguagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LanguagesRowDeletingEvent) Is Nothing) Then
                RaiseEvent LanguagesRowDeleting(Me, New LanguagesRowChangeEvent(CType(e.Row,LanguagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLanguagesRow(ByVal row As LanguagesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
