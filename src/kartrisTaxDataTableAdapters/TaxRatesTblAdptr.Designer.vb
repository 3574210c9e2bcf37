Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.ComponentModel

Namespace kartrisTaxDataTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft."& _ 
        "VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TaxRatesTblAdptr
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlDataAdapter
        
        Private _connection As SqlConnection
        
        Private _commandCollection() As SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Function EnsureConnection() As SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        Friend Sub SetConnection(ByVal value As SqlConnection)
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
                    Me.CommandCollection(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = StringResolver.Lookup(-1389352717)
            tableMapping.DataSetTable = StringResolver.Lookup(-1389240619)
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389356921), StringResolver.Lookup(-1389356921))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389240636), StringResolver.Lookup(-1389240636))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389356899), StringResolver.Lookup(-1389356899))
            tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389240524), StringResolver.Lookup(-1389240524))
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.EnsureConnection()
            Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389241289)
            Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
            Dim param As System.Data.SqlClient.SqlParameter = Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.EnsureConnection()
            Me._commandCollection(1).CommandText = StringResolver.Lookup(-1389241326)
            Me._commandCollection(1).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389333355), System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.EnsureConnection()
            Me._commandCollection(2).CommandText = StringResolver.Lookup(-1389241241)
            Me._commandCollection(2).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389241158), System.Data.SqlDbType.Real, 4, System.Data.ParameterDirection.Input, 24, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.EnsureConnection()
            Me._commandCollection(3).CommandText = StringResolver.Lookup(-1389241179)
            Me._commandCollection(3).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389254698), System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.EnsureConnection()
            Me._commandCollection(4).CommandText = StringResolver.Lookup(-1389241095)
            Me._commandCollection(4).CommandType = System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389241127), System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 3, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function _GetTaxRates() As kartrisTaxData.TaxRatesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As kartrisTaxData.TaxRatesDataTable = New kartrisTaxData.TaxRatesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function _GetTaxRatesForDisplay(ByVal LANG_ID As System.Nullable(Of Byte)) As kartrisTaxData.TaxRatesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LANG_ID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LANG_ID.Value,Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As kartrisTaxData.TaxRatesDataTable = New kartrisTaxData.TaxRatesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetClosestRate(ByVal computedTaxRate As System.Nullable(Of Single)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (computedTaxRate.HasValue = true) Then
                command.Parameters(1).Value = CType(computedTaxRate.Value,Single)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetQBTaxRefCodeOfVerCode(ByVal V_CodeNumber As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (V_CodeNumber Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(V_CodeNumber,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetTaxRatebyID(ByVal T_ID As System.Nullable(Of Byte)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (T_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(T_ID.Value,Byte)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
