' Loads news rows into a typed news data table by running one stored procedure through a
' SqlDataAdapter. The connection, the adapter with its table and column mappings, and the command
' array are each built lazily on first access, through GetConnection, Adapter and
' CommandCollection. Callers therefore need no setup step before calling _GetDataForCache.
' SetConnection swaps in another connection and pushes it onto every command the adapter and the
' array hold, building both first if they don't exist yet.
Imports System.Configuration
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace kartrisNewsDataTableAdapters

    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.ComponentModel.ToolboxItem(True), _
     System.ComponentModel.DataObjectAttribute(True), _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class NewsTblAdptr
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Stays Nothing until the Adapter property first reads it and calls InitAdapter.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter

        Private _connection As SqlConnection

        ''' <summary>
        ''' Holds a single stored-procedure command at index 0, built on first access through
        ''' CommandCollection.
        ''' </summary>
        Private _commandCollection() As SqlCommand

        Private _clearBeforeFill As Boolean

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Function GetConnection() As SqlConnection
            ' The first call builds the connection from configuration. Later calls return that
            ' same instance until SetConnection replaces it.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Function

        Friend Sub SetConnection(ByVal value As SqlConnection)
            ' This must be stored before CommandCollection is touched below. If the array is not
            ' built yet, InitCommandCollection asks GetConnection for its connection, and it then
            ' receives this value instead of building a new one from configuration.
            Me._connection = value
            ' Reading Adapter here builds it if needed. InitAdapter sets no insert, delete or
            ' update command, so these assignments only run if such commands were attached
            ' elsewhere.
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
                    Me.CommandCollection(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New SqlDataAdapter()
            ' The mapping links the procedure's result table to the data set table. Each of the
            ' seven columns is mapped to the same name on both sides, so column names pass through
            ' unchanged.
            Dim tableMapping As DataTableMapping = New DataTableMapping()
            tableMapping.SourceTable = StringResolver.Lookup(-1389352717)
            tableMapping.DataSetTable = StringResolver.Lookup(-1389335159)
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389351102), StringResolver.Lookup(-1389351102))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389316444), StringResolver.Lookup(-1389316444))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389350983), StringResolver.Lookup(-1389350983))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389350943), StringResolver.Lookup(-1389350943))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389350973), StringResolver.Lookup(-1389350973))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389350998), StringResolver.Lookup(-1389350998))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389351018), StringResolver.Lookup(-1389351018))
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' ConfigurationManager returns Nothing for an unknown connection string name. In that
            ' case, reading ConnectionString throws a NullReferenceException.
            Me._connection.ConnectionString = ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            ' The bound 0 gives an array of length 1, matching the single command used by
            ' _GetDataForCache.
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389335590)
            Me._commandCollection(0).CommandType = CommandType.StoredProcedure
            ' The only parameter is the procedure's integer return value (size 4, precision 10,
            ' scale 0), so no input values are sent.
            Me._commandCollection(0).Parameters.Add(New SqlParameter(StringResolver.Lookup(-1389352642), SqlDbType.Int, 4, ParameterDirection.ReturnValue, CType(10, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, True), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function _GetDataForCache() As kartrisNewsData.NewsDataTable
            ' A new table is created on every call, so each result holds only the rows from this
            ' execution.
            Dim dataTable As New kartrisNewsData.NewsDataTable()
            ' SelectCommand is reassigned on each call, so Fill always runs command 0 on whatever
            ' connection SetConnection last applied. If that connection is closed, Fill opens it
            ' and closes it again afterwards.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class
End Namespace
