Option Strict Off
Option Explicit On

Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguagesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_EmailToContactNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_EmailToContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_EmailToContactNull()
            Me(Me._languagesTable.LANG_EmailToContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_DateFormatNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_DateFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_DateFormatNull()
            Me(Me._languagesTable.LANG_DateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_DateAndTimeFormatNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_DateAndTimeFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_DateAndTimeFormatNull()
            Me(Me._languagesTable.LANG_DateAndTimeFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_CultureNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_CultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_CultureNull()
            Me(Me._languagesTable.LANG_CultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_UICultureNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_UICultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_UICultureNull()
            Me(Me._languagesTable.LANG_UICultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_MasterNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_MasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_MasterNull()
            Me(Me._languagesTable.LANG_MasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_ThemeNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_ThemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_ThemeNull()
            Me(Me._languagesTable.LANG_ThemeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LanguagesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As LanguagesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LanguagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LanguagesRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LanguageStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguageStringsRow)
        
        Private _lsIdColumn As Global.System.Data.DataColumn
        
        Private _lsFrontBackColumn As Global.System.Data.DataColumn
        
        Private _lsNameColumn As Global.System.Data.DataColumn
        
        Private _lsValueColumn As Global.System.Data.DataColumn
        
        Private _lsDescriptionColumn As Global.System.Data.DataColumn
        
        Private _lsVersionAddedColumn As Global.System.Data.DataColumn
        
        Private _lsDefaultValueColumn As Global.System.Data.DataColumn
        
        Private _lsVirtualPathColumn As Global.System.Data.DataColumn
        
        Private _lsClassNameColumn As Global.System.Data.DataColumn
        
        Private _lsLangIdColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringResolver.Lookup(-1389258693)
            Me.BeginInit
            Me.InitColumns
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
            Me.InitClasses
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_FrontBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsFrontBackColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsValueColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsDescriptionColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_VersionAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsVersionAddedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsDefaultValueColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_VirtualPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsVirtualPathColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_ClassNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsClassNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS_LangIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lsLangIdColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LanguageStringsRow
            Get
                Return CType(Me.Rows(index),LanguageStringsRow)
            End Get
        End Property
        
        Public Event LanguageStringsRowChanging As LanguageStringsRowChangeEventHandler
        
        Public Event LanguageStringsRowChanged As LanguageStringsRowChangeEventHandler
        
        Public Event LanguageStringsRowDeleting As LanguageStringsRowChangeEventHandler
        
        Public Event LanguageStringsRowDeleted As LanguageStringsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLanguageStringsRow(ByVal row As LanguageStringsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLanguageStringsRow(ByVal LS_FrontBack As String, ByVal LS_Name As String, ByVal LS_Value As String, ByVal LS_Description As String, ByVal LS_VersionAdded As Single, ByVal LS_DefaultValue As String, ByVal LS_VirtualPath As String, ByVal LS_ClassName As String, ByVal LS_LangID As Byte) As LanguageStringsRow
            Dim rowLanguageStringsRow As LanguageStringsRow = CType(Me.NewRow,LanguageStringsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_VersionAdded, LS_DefaultValue, LS_VirtualPath, LS_ClassName, LS_LangID}
            rowLanguageStringsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguageStringsRow)
            Return rowLanguageStringsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LanguageStringsDataTable = CType(MyBase.Clone,LanguageStringsDataTable)
            cln.InitClasses
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LanguageStringsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitClasses()
            Me._lsIdColumn = MyBase.Columns(StringResolver.Lookup(-1389258715))
            Me._lsFrontBackColumn = MyBase.Columns(StringResolver.Lookup(-1389298030))
            Me._lsNameColumn = MyBase.Columns(StringResolver.Lookup(-1389298047))
            Me._lsValueColumn = MyBase.Columns(StringResolver.Lookup(-1389297933))
            Me._lsDescriptionColumn = MyBase.Columns(StringResolver.Lookup(-1389297972))
            Me._lsVersionAddedColumn = MyBase.Columns(StringResolver.Lookup(-1389258727))
            Me._lsDefaultValueColumn = MyBase.Columns(StringResolver.Lookup(-1389297950))
            Me._lsVirtualPathColumn = MyBase.Columns(StringResolver.Lookup(-1389297863))
            Me._lsClassNameColumn = MyBase.Columns(StringResolver.Lookup(-1389297886))
            Me._lsLangIdColumn = MyBase.Columns(StringResolver.Lookup(-1389258749))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me._lsIdColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389258715)), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsIdColumn)
            Me._lsFrontBackColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389298030)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsFrontBackColumn)
            Me._lsNameColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389298047)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsNameColumn)
            Me._lsValueColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389297933)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsValueColumn)
            Me._lsDescriptionColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389297972)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsDescriptionColumn)
            Me._lsVersionAddedColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389258727)), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsVersionAddedColumn)
            Me._lsDefaultValueColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389297950)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsDefaultValueColumn)
            Me._lsVirtualPathColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389297863)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsVirtualPathColumn)
            Me._lsClassNameColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389297886)), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsClassNameColumn)
            Me._lsLangIdColumn = New Global.System.Data.DataColumn((StringResolver.Lookup(-1389258749)), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lsLangIdColumn)
            Me._lsIdColumn.AutoIncrement = true
            Me._lsIdColumn.AutoIncrementSeed = 1
            Me._lsFrontBackColumn.MaxLength = 1
            Me._lsNameColumn.MaxLength = 255
            Me._lsValueColumn.MaxLength = 4000
            Me._lsDescriptionColumn.MaxLength = 255
            Me._lsDefaultValueColumn.MaxLength = 4000
            Me._lsVirtualPathColumn.MaxLength = 50
            Me._lsClassNameColumn.MaxLength = 50
        End Sub
        
    End Class
    
End Class
