Option Strict Off
Option Explicit On

Partial Public Class kartrisLanguageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LanguagesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            any2.Namespace = StringResolver.Lookup(-1389351437)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LanguagesDataTable"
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
    Partial Public Class LanguagesRow
        Inherits Global.System.Data.DataRow
        
        Private _languagesTable As LanguagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._languagesTable = CType(Me.Table,LanguagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Return CType(Me(Me._languagesTable.LANG_IDColumn),Byte)
            End Get
            Set
                Me(Me._languagesTable.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_BackName() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_BackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_BackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_FrontName() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_FrontNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_FrontNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_SkinLocation() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_SkinLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_SkinLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_LiveFront() As Boolean
            Get
                Return CType(Me(Me._languagesTable.LANG_LiveFrontColumn),Boolean)
            End Get
            Set
                Me(Me._languagesTable.LANG_LiveFrontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_LiveBack() As Boolean
            Get
                Return CType(Me(Me._languagesTable.LANG_LiveBackColumn),Boolean)
            End Get
            Set
                Me(Me._languagesTable.LANG_LiveBackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_EmailFrom() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_EmailFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_EmailFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_EmailTo() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_EmailToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_EmailToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_EmailToContact() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_EmailToContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_EmailToContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_DateFormat() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_DateFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_DateFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_DateAndTimeFormat() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_DateAndTimeFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_DateAndTimeFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_Culture() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_CultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_CultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_UICulture() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_UICultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_UICultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_Master() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_MasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_MasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_Theme() As String
            Get
                Try 
                    Return CType(Me(Me._languagesTable.LANG_ThemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in the application.", e)
                End Try
            End Get
            Set
                Me(Me._languagesTable.LANG_ThemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_BackNameNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_BackNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_BackNameNull()
            Me(Me._languagesTable.LANG_BackNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_FrontNameNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_FrontNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_FrontNameNull()
            Me(Me._languagesTable.LANG_FrontNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_SkinLocationNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_SkinLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_SkinLocationNull()
            Me(Me._languagesTable.LANG_SkinLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_EmailFromNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_EmailFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_EmailFromNull()
            Me(Me._languagesTable.LANG_EmailFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANG_EmailToNull() As Boolean
            Return Me.IsNull(Me._languagesTable.LANG_EmailToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANG_EmailToNull()
            Me(Me._languagesTable.LANG_EmailToColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
