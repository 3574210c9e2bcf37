' Fetches the products related to a given product by running the stored procedure
' GetRelatedProductsByParent and returning the rows as a typed RelatedProducts table. The adapter,
' connection and command array are each built lazily on first use, and the command picks up the
' shared connection through GetConnection. SetConnection swaps that connection into every command
' already known. _GetRelatedProductsByParent binds the product ID to command 0, makes it the
' adapter's select command and fills a new table through the adapter's column mappings.
Imports System.Data.SqlClient
Imports System.Data.Common
Namespace kartrisProductsDataTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1012"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RelatedProductsTblAdptr
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first use by GetAdapter; its SelectCommand is reassigned to command 0 on every
        ''' query.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        Private _connection As SqlConnection
        
        ''' <summary>
        ''' Holds a single stored-procedure command at index 0, created on first access of
        ''' CommandCollection.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private Function GetAdapter() As SqlDataAdapter
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Function
        
        ''' <summary>
        ''' InitCommandCollection calls this, so the command uses whatever connection is held here
        ''' when it is first built.
        ''' </summary>
        Friend Function GetConnection() As SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Function
        
        ''' <summary>
        ''' _connection is assigned before CommandCollection is touched, so if the command is built
        ''' during this loop it takes value through GetConnection instead of reading configuration.
        ''' </summary>
        Friend Sub SetConnection(ByVal value As SqlConnection)
            Me._connection = value
            If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
                Me.GetAdapter().InsertCommand.Connection = value
            End If
            If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
                Me.GetAdapter().DeleteCommand.Connection = value
            End If
            If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
                Me.GetAdapter().UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Entries that are Nothing are skipped rather than given the connection.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New SqlDataAdapter
            Dim tableMapping As DataTableMapping = New DataTableMapping
            ' "Table" is the name Fill gives the first result set by default, so the procedure's
            ' rows land in RelatedProducts with columns Unnamed1 and FK_ProductID copied under the
            ' same names.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "RelatedProducts"
            tableMapping.ColumnMappings.Add("Unnamed1", "Unnamed1")
            tableMapping.ColumnMappings.Add("FK_ProductID", "FK_ProductID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection
            ' ConnectionStrings returns Nothing for an unknown name, so a missing "ConnectionString"
            ' entry fails here with a NullReferenceException.
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB array bounds are upper limits, so (0) gives a one-element array.
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = "GetRelatedProductsByParent"
            Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
            ' The return-value parameter takes index 0, which puts @ProductID at index 1, the slot
            ' the query method fills in.
            Me._commandCollection(0).Parameters.Add(New SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New SqlParameter("@ProductID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1000"),  _
         System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1009"),  _
         System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1011"),  _
         System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1026"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function _GetRelatedProductsByParent(ByVal ParentID As Global.System.Nullable(Of Integer)) As kartrisProductsData.RelatedProductsDataTable
            ' The same command object is reused on every call, so the parameter value set below
            ' replaces the one from the previous call.
            Me.GetAdapter().SelectCommand = Me.CommandCollection(0)
            ' A value such as 5 is sent as @ProductID = 5, while Nothing is sent as DBNull, so the
            ' procedure receives SQL NULL.
            If (ParentID.HasValue = true) Then
                Me.GetAdapter().SelectCommand.Parameters(1).Value = CType(ParentID.Value,Integer)
            Else
                Me.GetAdapter().SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            ' A fresh table is created on each call, so rows from earlier calls never mix with the
            ' new results.
            Dim dataTable As kartrisProductsData.RelatedProductsDataTable = New kartrisProductsData.RelatedProductsDataTable
            ' Fill opens the connection if it is closed and closes it again afterwards, so callers
            ' need not manage it.
            Me.GetAdapter().Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
