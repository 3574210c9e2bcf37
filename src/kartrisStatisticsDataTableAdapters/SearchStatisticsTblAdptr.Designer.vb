Namespace kartrisStatisticsDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SearchStatisticsTblAdptr
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = StringResolver.Lookup(-1389352717)
            tableMapping.DataSetTable = StringResolver.Lookup(-1389277616)
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277509), StringResolver.Lookup(-1389277509))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277521), StringResolver.Lookup(-1389277521))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277540), StringResolver.Lookup(-1389277540))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277554), StringResolver.Lookup(-1389277554))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277567), StringResolver.Lookup(-1389277567))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277454), StringResolver.Lookup(-1389277454))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389277472), StringResolver.Lookup(-1389277472))
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389278863)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.GetConnection()
            Me._commandCollection(1).CommandText = StringResolver.Lookup(-1389278908)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389338230), Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389281690), Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389278834), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.GetConnection()
            Me._commandCollection(2).CommandText = StringResolver.Lookup(-1389278726)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389278773), Global.System.Data.SqlDbType.NVarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389267401), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389267422), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389267442), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function _GetData() As kartrisStatisticsData.SearchStatisticsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As kartrisStatisticsData.SearchStatisticsDataTable = New kartrisStatisticsData.SearchStatisticsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function _GetTopSearches(ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date), ByVal NoOfKeywords As Global.System.Nullable(Of Integer)) As kartrisStatisticsData.SearchStatisticsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (StartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NoOfKeywords.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(NoOfKeywords.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisStatisticsData.SearchStatisticsDataTable = New kartrisStatisticsData.SearchStatisticsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function ReportSearchStatistics(ByVal KeyWordsList As String, ByVal CurrentYear As Global.System.Nullable(Of Short), ByVal CurrentMonth As Global.System.Nullable(Of Byte), ByVal CurrentDay As Global.System.Nullable(Of Byte)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (KeyWordsList Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(KeyWordsList,String)
            End If
            If (CurrentYear.HasValue = true) Then
                command.Parameters(2).Value = CType(CurrentYear.Value,Short)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CurrentMonth.HasValue = true) Then
                command.Parameters(3).Value = CType(CurrentMonth.Value,Byte)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CurrentDay.HasValue = true) Then
                command.Parameters(4).Value = CType(CurrentDay.Value,Byte)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
