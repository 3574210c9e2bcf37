Namespace kartrisTicketsDataTableAdapters

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesign"& _ 
        "er, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TicketsTblAdptr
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

        Private Function GetAdapter() As System.Data.SqlClient.SqlDataAdapter
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Function

        Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function

        Friend Sub SetConnection(ByVal value As System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
                Me.GetAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
                Me.GetAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
                Me.GetAdapter.UpdateCommand.Connection = value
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
            tableMapping.DataSetTable = "Tickets"
            tableMapping.ColumnMappings.Add("TIC_ID", "TIC_ID")
            tableMapping.ColumnMappings.Add("TIC_U_ID", "TIC_U_ID")
            tableMapping.ColumnMappings.Add("U_Username", "U_Username")
            tableMapping.ColumnMappings.Add("TIC_CreateDate", "TIC_CreateDate")
            tableMapping.ColumnMappings.Add("TIC_Title", "TIC_Title")
            tableMapping.ColumnMappings.Add("TIC_ExtArtNo", "TIC_ExtArtNo")
            tableMapping.ColumnMappings.Add("TIC_Message", "TIC_Message")
            tableMapping.ColumnMappings.Add("TIC_Replied", "TIC_Replied")
            tableMapping.ColumnMappings.Add("TIC_Status", "TIC_Status")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection
            Me._commandCollection(0).CommandText = "spKartrisTickets_GetAll"
            Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.GetConnection
            Me._commandCollection(1).CommandText = "spKartrisTickets_GetDetailsbyID"
            Me._commandCollection(1).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TIC_ID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 19, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.GetConnection
            Me._commandCollection(2).CommandText = "spKartrisTickets_GetUnAnswered"
            Me._commandCollection(2).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.GetConnection
            Me._commandCollection(3).CommandText = "spKartrisTickets_SearchTickets"
            Me._commandCollection(3).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Keyword", System.Data.SqlDbType.NVarChar, 100, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LangID", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, 5, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@AssignedID", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, 5, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TypeID", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, 5, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Char, 1, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.GetConnection
            Me._commandCollection(4).CommandText = "spKartrisTickets_Reply"
            Me._commandCollection(4).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@MSG_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TIC_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LangID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.GetConnection
            Me._commandCollection(5).CommandText = "spKartrisTickets_GetByUserID"
            Me._commandCollection(5).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TIC_U_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.GetConnection
            Me._commandCollection(6).CommandText = "spKartrisTickets_GetDetailsbyIDUserID"
            Me._commandCollection(6).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(6).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TIC_ID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, 19, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TIC_U_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Function _GetData() As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function _GetDetailsByID(ByVal TIC_ID As System.Nullable(Of Long)) As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(1)
            If (TIC_ID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(TIC_ID.Value,Long)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function _GetSummary() As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function _SearchTickets(ByVal Keyword As String, ByVal LangID As System.Nullable(Of Short), ByVal AssignedID As System.Nullable(Of Short), ByVal TypeID As System.Nullable(Of Short), ByVal Status As String) As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(3)
            If (Keyword Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(Keyword,String)
            End If
            If (LangID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(LangID.Value,Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (AssignedID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(AssignedID.Value,Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (TypeID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(TypeID.Value,Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(5).Value = CType(Status,String)
            End If
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetByUserID(ByVal U_ID As System.Nullable(Of Integer)) As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(5)
            If (U_ID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(U_ID.Value,Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetDetailsByID(ByVal TIC_ID As System.Nullable(Of Long), ByVal U_ID As System.Nullable(Of Integer)) As kartrisTicketsData.TicketsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(6)
            If (TIC_ID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(TIC_ID.Value,Long)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (U_ID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(U_ID.Value,Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisTicketsData.TicketsDataTable = New kartrisTicketsData.TicketsDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

End Namespace
