Partial Public Class kartrisVersionsData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VersionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VersionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As kartrisVersionsData = New kartrisVersionsData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ds.Namespace
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VersionsDataTable"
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
    Partial Public Class VersionsRow
        Inherits Global.System.Data.DataRow
        
        Private _table As VersionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,VersionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_ID() As Long
            Get
                Try 
                    Return CType(Me(Me._table.V_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_ID' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG_ID() As Byte
            Get
                Try 
                    Return CType(Me(Me._table.LANG_IDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'LANG_ID' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.LANG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Name() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Name' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Desc' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_CodeNumber() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_CodeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_CodeNumber' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_CodeNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.V_ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_ProductID' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Price() As Single
            Get
                Try 
                    Return CType(Me(Me._table.V_PriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Price' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Tax() As Byte
            Get
                Try 
                    Return CType(Me(Me._table.V_TaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Tax' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Weight() As Single
            Get
                Try 
                    Return CType(Me(Me._table.V_WeightColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Weight' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_DeliveryTime() As Byte
            Get
                Try 
                    Return CType(Me(Me._table.V_DeliveryTimeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_DeliveryTime' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_DeliveryTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Quantity() As Short
            Get
                Try 
                    Return CType(Me(Me._table.V_QuantityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Quantity' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_QuantityWarnLevel() As Short
            Get
                Try 
                    Return CType(Me(Me._table.V_QuantityWarnLevelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_QuantityWarnLevel' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_QuantityWarnLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_Live() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.V_LiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_Live' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_LiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_DownLoadInfo() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_DownLoadInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_DownLoadInfo' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_DownLoadInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_DownloadType() As String
            Get
                Try 
                    Return CType(Me(Me._table.V_DownloadTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_DownloadType' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_DownloadTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_OrderByValue() As Short
            Get
                Try 
                    Return CType(Me(Me._table.V_OrderByValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_OrderByValue' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_OrderByValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V_RRP() As Single
            Get
                Try 
                    Return CType(Me(Me._table.V_RRPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Value for column 'V_RRP' in table 'Versions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.V_RRPColumn) = value
            End Set
        End Property
    End Class
    
End Class
