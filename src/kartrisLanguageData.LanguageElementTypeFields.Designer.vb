Option Strict Off
Option Explicit On

Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet

    Partial Public Class LanguageElementTypeFieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguageElementTypeFieldsRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As kartrisLanguageData = New kartrisLanguageData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ""
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LanguageElementTypeFieldsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LanguageElementTypeFieldsRow
        Inherits Global.System.Data.DataRow

        Private elementTypeFieldsTable As LanguageElementTypeFieldsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.elementTypeFieldsTable = CType(Me.Table, LanguageElementTypeFieldsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LET_ID() As Byte
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LET_IDColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LET_ID' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.elementTypeFieldsTable.LET_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_ID() As Byte
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_IDColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_ID' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.elementTypeFieldsTable.LEFN_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_Name() As String
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_Name' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.elementTypeFieldsTable.LEFN_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_DisplayText() As String
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_DisplayTextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_DisplayText' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.elementTypeFieldsTable.LEFN_DisplayTextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_IsMandatory() As Boolean
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_IsMandatoryColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_IsMandatory' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.elementTypeFieldsTable.LEFN_IsMandatoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_CssClass() As String
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_CssClassColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_CssClass' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.elementTypeFieldsTable.LEFN_CssClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_IsMultiLine() As Boolean
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_IsMultiLineColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_IsMultiLine' in table 'LanguageElementTypeFields'.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.elementTypeFieldsTable.LEFN_IsMultiLineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LEFN_UseHTMLEditor() As Boolean
            Get
                Try
                    Return CType(Me(Me.elementTypeFieldsTable.LEFN_UseHTMLEditorColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in column 'LEFN_UseHTMLEditor' in table 'LanguageElementTypeFields'."& _ 
                            "", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.elementTypeFieldsTable.LEFN_UseHTMLEditorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLET_IDNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LET_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLET_IDNull()
            Me(Me.elementTypeFieldsTable.LET_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_IDNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_IDNull()
            Me(Me.elementTypeFieldsTable.LEFN_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_NameNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_NameNull()
            Me(Me.elementTypeFieldsTable.LEFN_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_DisplayTextNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_DisplayTextColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_DisplayTextNull()
            Me(Me.elementTypeFieldsTable.LEFN_DisplayTextColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_IsMandatoryNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_IsMandatoryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_IsMandatoryNull()
            Me(Me.elementTypeFieldsTable.LEFN_IsMandatoryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_CssClassNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_CssClassColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_CssClassNull()
            Me(Me.elementTypeFieldsTable.LEFN_CssClassColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_IsMultiLineNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_IsMultiLineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_IsMultiLineNull()
            Me(Me.elementTypeFieldsTable.LEFN_IsMultiLineColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLEFN_UseHTMLEditorNull() As Boolean
            Return Me.IsNull(Me.elementTypeFieldsTable.LEFN_UseHTMLEditorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLEFN_UseHTMLEditorNull()
            Me(Me.elementTypeFieldsTable.LEFN_UseHTMLEditorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LanguageElementTypeFieldsRowChangeEvent
        Inherits Global.System.EventArgs

        Private _changedRow As LanguageElementTypeFieldsRow

        Private _changeAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LanguageElementTypeFieldsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me._changedRow = row
            Me._changeAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LanguageElementTypeFieldsRow
            Get
                Return Me._changedRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class LanguagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguagesRow)

        Private _langIdColumn As Global.System.Data.DataColumn

        Private _langBackNameColumn As Global.System.Data.DataColumn

        Private _langFrontNameColumn As Global.System.Data.DataColumn

        Private _langSkinLocationColumn As Global.System.Data.DataColumn

        Private _langLiveFrontColumn As Global.System.Data.DataColumn

        Private _langLiveBackColumn As Global.System.Data.DataColumn

        Private _langEmailFromColumn As Global.System.Data.DataColumn

        Private _langEmailToColumn As Global.System.Data.DataColumn

        Private _langEmailToContactColumn As Global.System.Data.DataColumn

        Private _langDateFormatColumn As Global.System.Data.DataColumn

        Private _langDateAndTimeFormatColumn As Global.System.Data.DataColumn

        Private _langCultureColumn As Global.System.Data.DataColumn

        Private _langUiCultureColumn As Global.System.Data.DataColumn

        Private _langMasterColumn As Global.System.Data.DataColumn

        Private _langThemeColumn As Global.System.Data.DataColumn

        Private _rowChangingHandler As LanguagesRowChangeEventHandler

        Private _rowChangedHandler As LanguagesRowChangeEventHandler

        Private _rowDeletingHandler As LanguagesRowChangeEventHandler

        Private _rowDeletedHandler As LanguagesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Languages"
            Me.BeginInit()
            Me.BuildColumns()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitializeColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LANG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._langIdColumn
            End Get
        End Property

    End Class

End Class
