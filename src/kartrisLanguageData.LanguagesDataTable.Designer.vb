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
                Return Me._column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_FrontNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_SkinLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_LiveFrontColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_LiveBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_EmailToContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_DateFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_DateAndTimeFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_CultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_UICultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_MasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANG_ThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column15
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
            Me._column2 = MyBase.Columns("LANG_BackName")
            Me._column3 = MyBase.Columns("LANG_FrontName")
            Me._column4 = MyBase.Columns("LANG_SkinLocation")
            Me._column5 = MyBase.Columns("LANG_LiveFront")
            Me._column6 = MyBase.Columns("LANG_LiveBack")
            Me._column7 = MyBase.Columns("LANG_EmailFrom")
            Me._column8 = MyBase.Columns("LANG_EmailTo")
            Me._column9 = MyBase.Columns("LANG_EmailToContact")
            Me._column10 = MyBase.Columns("LANG_DateFormat")
            Me._column11 = MyBase.Columns("LANG_DateAndTimeFormat")
            Me._column12 = MyBase.Columns("LANG_Culture")
            Me._column13 = MyBase.Columns("LANG_UICulture")
            Me._column14 = MyBase.Columns("LANG_Master")
            Me._column15 = MyBase.Columns("LANG_Theme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub BuildColumns()
            Me._langIdColumn = New Global.System.Data.DataColumn("LANG_ID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._langIdColumn)
            Me._column2 = New Global.System.Data.DataColumn("LANG_BackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn("LANG_FrontName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn("LANG_SkinLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column4)
            Me._column5 = New Global.System.Data.DataColumn("LANG_LiveFront", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column5)
            Me._column6 = New Global.System.Data.DataColumn("LANG_LiveBack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column6)
            Me._column7 = New Global.System.Data.DataColumn("LANG_EmailFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column7)
            Me._column8 = New Global.System.Data.DataColumn("LANG_EmailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column8)
            Me._column9 = New Global.System.Data.DataColumn("LANG_EmailToContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column9)
            Me._column10 = New Global.System.Data.DataColumn("LANG_DateFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn("LANG_DateAndTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn("LANG_Culture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn("LANG_UICulture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn("LANG_Master", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn("LANG_Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._langIdColumn}, true))
            Me._langIdColumn.AllowDBNull = false
            Me._langIdColumn.Unique = true
            Me._column2.MaxLength = 50
            Me._column3.MaxLength = 50
            Me._column4.MaxLength = 50
            Me._column5.AllowDBNull = false
            Me._column6.AllowDBNull = false
            Me._column7.MaxLength = 255
            Me._column8.MaxLength = 255
            Me._column9.MaxLength = 255
            Me._column10.MaxLength = 50
            Me._column11.MaxLength = 50
            Me._column12.MaxLength = 50
            Me._column13.MaxLength = 50
            Me._column14.MaxLength = 50
            Me._column15.MaxLength = 50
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
