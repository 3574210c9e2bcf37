Option Strict Off
Option Explicit On

Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageStringsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguageStringsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLanguageStringsRow() As LanguageStringsRow
            Return CType(Me.NewRow,LanguageStringsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LanguageStringsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LanguageStringsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LanguageStringsRowChangedEvent) Is Nothing) Then
                RaiseEvent LanguageStringsRowChanged(Me, New LanguageStringsRowChangeEvent(CType(e.Row,LanguageStringsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LanguageStringsRowChangingEvent) Is Nothing) Then
                RaiseEvent LanguageStringsRowChanging(Me, New LanguageStringsRowChangeEvent(CType(e.Row,LanguageStringsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LanguageStringsRowDeletedEvent) Is Nothing) Then
                RaiseEvent LanguageStringsRowDeleted(Me, New LanguageStringsRowChangeEvent(CType(e.Row,LanguageStringsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LanguageStringsRowDeletingEvent) Is Nothing) Then
                RaiseEvent LanguageStringsRowDeleting(Me, New LanguageStringsRowChangeEvent(CType(e.Row,LanguageStringsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLanguageStringsRow(ByVal row As LanguageStringsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisLanguageData = New kartrisLanguageData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LanguageStringsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LanguageStringsRow
        Inherits Global.System.Data.DataRow
        
        Private _langStringsTable As LanguageStringsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._langStringsTable = CType(Me.Table,LanguageStringsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_ID for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_FrontBack() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_FrontBackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_FrontBack for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_FrontBackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_Name() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_Name for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_Value() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_Value for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_Description() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_Description for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_VersionAdded() As Single
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_VersionAddedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_VersionAdded for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_VersionAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_DefaultValue() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_DefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_DefaultValue for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_DefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_VirtualPath() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_VirtualPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_VirtualPath for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_VirtualPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_ClassName() As String
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_ClassName for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS_LangID() As Byte
            Get
                Try 
                    Return CType(Me(Me._langStringsTable.LS_LangIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error: could not convert LS_LangID for discrepancy.", e)
                End Try
            End Get
            Set
                Me(Me._langStringsTable.LS_LangIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_IDNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS_IDNull()
            Me(Me._langStringsTable.LS_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_FrontBackNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_FrontBackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS_FrontBackNull()
            Me(Me._langStringsTable.LS_FrontBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_NameNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS_NameNull()
            Me(Me._langStringsTable.LS_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_ValueNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS_ValueNull()
            Me(Me._langStringsTable.LS_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_DescriptionNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS_DescriptionNull()
            Me(Me._langStringsTable.LS_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS_VersionAddedNull() As Boolean
            Return Me.IsNull(Me._langStringsTable.LS_VersionAddedColumn)
        End Function
        
    End Class
    
End Class
