Option Strict Off
Option Explicit On


Namespace kartrisUserDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Versio"& _ 
        "n=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersTicketsDetailsTblAdptr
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
        
        Private Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Function
        
        Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = StringResolver.Lookup(-1389352717)
            tableMapping.DataSetTable = StringResolver.Lookup(-1389340006)
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389340032), StringResolver.Lookup(-1389340032))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389321160), StringResolver.Lookup(-1389321160))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389358820), StringResolver.Lookup(-1389358820))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389358727), StringResolver.Lookup(-1389358727))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389358838), StringResolver.Lookup(-1389358838))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389358748), StringResolver.Lookup(-1389358748))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389358781), StringResolver.Lookup(-1389358781))
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.GetConnection
            Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389333280)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.GetConnection
            Me._commandCollection(1).CommandText = StringResolver.Lookup(-1389333198)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389353185), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function _GetData() As kartrisUserData.UsersTicketsDetailsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As kartrisUserData.UsersTicketsDetailsDataTable = New kartrisUserData.UsersTicketsDetailsDataTable
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function _GetByUserID(ByVal U_ID As Global.System.Nullable(Of Integer)) As kartrisUserData.UsersTicketsDetailsDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(1)
            If (U_ID.HasValue = true) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(U_ID.Value,Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisUserData.UsersTicketsDetailsDataTable = New kartrisUserData.UsersTicketsDetailsDataTable
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
