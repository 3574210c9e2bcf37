Namespace kartrisLanguageDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LanguageStringsTblAdptr
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property DataAdapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.DataAdapter.InsertCommand) Is Nothing) Then
                Me.DataAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.DataAdapter.DeleteCommand) Is Nothing) Then
                Me.DataAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.DataAdapter.UpdateCommand) Is Nothing) Then
                Me.DataAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LanguageStrings"
            tableMapping.ColumnMappings.Add("LS_ID", "LS_ID")
            tableMapping.ColumnMappings.Add("LS_LANGID", "LS_LANGID")
            tableMapping.ColumnMappings.Add("LS_VALUE", "LS_VALUE")
            tableMapping.ColumnMappings.Add("LS_Name", "LS_Name")
            tableMapping.ColumnMappings.Add("LS_ORIGINAL", "LS_ORIGINAL")
            tableMapping.ColumnMappings.Add("LS_SHARED", "LS_SHARED")
            tableMapping.ColumnMappings.Add("LS_FILE", "LS_FILE")
            tableMapping.ColumnMappings.Add("LS_TYPE", "LS_TYPE")
            tableMapping.ColumnMappings.Add("LS_FrontBack", "LS_FrontBack")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = "LanguageString_SelectByLanguageID"
            Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.GetConnection()
            Me._commandCollection(1).CommandText = "LanguageString_SelectbyID"
            Me._commandCollection(1).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LS_FrontBack", System.Data.SqlDbType.Char, 1, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LS_LANGID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LS_Name", System.Data.SqlDbType.NVarChar, 255, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.GetConnection()
            Me._commandCollection(2).CommandText = "LanguageString_SelectSearch"
            Me._commandCollection(2).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@SearchBy", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Key", System.Data.SqlDbType.NVarChar, 100, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@FrontBack", System.Data.SqlDbType.NVarChar, 1, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.GetConnection()
            Me._commandCollection(3).CommandText = "LanguageString_SelectSearchUpdate"
            Me._commandCollection(3).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@SearchBy", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Key", System.Data.SqlDbType.NVarChar, 100, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@FrontBack", System.Data.SqlDbType.NVarChar, 1, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@DefaultLANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.GetConnection()
            Me._commandCollection(4).CommandText = "LanguageString_SelectByClassName"
            Me._commandCollection(4).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ClassName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.GetConnection()
            Me._commandCollection(5).CommandText = "LanguageString_SelectByVirtualPath"
            Me._commandCollection(5).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@VirtualPath", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByLanguageID(ByVal dataTable As kartrisLanguageData.LanguageStringsDataTable, ByVal LanguageID As Global.System.Nullable(Of Byte)) As Integer
            Me.DataAdapter.SelectCommand = Me.CommandCollection(0)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.DataAdapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByLanguageID(ByVal LanguageID As Global.System.Nullable(Of Byte)) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(0)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function _GetByID(ByVal LS_FrontBack As String, ByVal LS_LANGID As Global.System.Nullable(Of Byte), ByVal LS_Name As String) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(1)
            If (LS_FrontBack Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LS_FrontBack,String)
            End If
            If (LS_LANGID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(LS_LANGID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (LS_Name Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(3).Value = CType(LS_Name,String)
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function _Search(ByVal SearchBy As String, ByVal Key As String, ByVal LANG_ID As Global.System.Nullable(Of Byte), ByVal FrontBack As String) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(2)
            If (SearchBy Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(SearchBy,String)
            End If
            If (Key Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(Key,String)
            End If
            If (LANG_ID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(3).Value = CType(LANG_ID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (FrontBack Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(4).Value = CType(FrontBack,String)
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function _SearchForUpdate(ByVal SearchBy As String, ByVal Key As String, ByVal FrontBack As String, ByVal DefaultLANG_ID As Global.System.Nullable(Of Byte), ByVal LANG_ID As Global.System.Nullable(Of Byte)) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(3)
            If (SearchBy Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(SearchBy,String)
            End If
            If (Key Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(Key,String)
            End If
            If (FrontBack Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(3).Value = CType(FrontBack,String)
            End If
            If (DefaultLANG_ID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(4).Value = CType(DefaultLANG_ID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (LANG_ID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(5).Value = CType(LANG_ID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(5).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClassName(ByVal dataTable As kartrisLanguageData.LanguageStringsDataTable, ByVal LanguageID As Global.System.Nullable(Of Byte), ByVal ClassName As String) As Integer
            Me.DataAdapter.SelectCommand = Me.CommandCollection(4)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (ClassName Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(ClassName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.DataAdapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClassName(ByVal LanguageID As Global.System.Nullable(Of Byte), ByVal ClassName As String) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(4)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (ClassName Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(ClassName,String)
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByVirtualPath(ByVal dataTable As kartrisLanguageData.LanguageStringsDataTable, ByVal LanguageID As Global.System.Nullable(Of Byte), ByVal VirtualPath As String) As Integer
            Me.DataAdapter.SelectCommand = Me.CommandCollection(5)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (VirtualPath Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(VirtualPath,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.DataAdapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByVirtualPath(ByVal LanguageID As Global.System.Nullable(Of Byte), ByVal VirtualPath As String) As kartrisLanguageData.LanguageStringsDataTable
            Me.DataAdapter.SelectCommand = Me.CommandCollection(5)
            If (LanguageID.HasValue = true) Then
                Me.DataAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
            Else
                Me.DataAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (VirtualPath Is Nothing) Then
                Me.DataAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.DataAdapter.SelectCommand.Parameters(2).Value = CType(VirtualPath,String)
            End If
            Dim dataTable As kartrisLanguageData.LanguageStringsDataTable = New kartrisLanguageData.LanguageStringsDataTable()
            Me.DataAdapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
