Namespace kartrisDBDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class SearchTblAdptr
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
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
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389198937)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389253919), Global.System.Data.SqlDbType.NVarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389333355), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332658), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389337704), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198968), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198865), Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 24, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198881), Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 24, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332736), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.GetConnection()
            Me._commandCollection(1).CommandText = StringResolver.Lookup(-1389198897)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389195736), Global.System.Data.SqlDbType.NVarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389253919), Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389333355), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332658), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389337704), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389195758), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.GetConnection()
            Me._commandCollection(2).CommandText = StringResolver.Lookup(-1389195775)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389195736), Global.System.Data.SqlDbType.NVarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389253919), Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389333355), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332658), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389337704), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389195758), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.GetConnection()
            Me._commandCollection(3).CommandText = StringResolver.Lookup(-1389195687)
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389253919), Global.System.Data.SqlDbType.NVarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389333355), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332658), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389337704), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198968), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198865), Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 24, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389198881), Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 24, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389332736), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetSearchResult(ByVal keyWordsList As String, _
                    ByVal LANG_ID As Global.System.Nullable(Of Byte), _
                    ByVal PageIndex As Global.System.Nullable(Of Byte), _
                    ByVal RowsPerPage As Global.System.Nullable(Of Byte), _
                    ByRef TotalResultProducts As Global.System.Nullable(Of Integer), _
                    ByVal MinPrice As Global.System.Nullable(Of Single), _
                    ByVal MaxPrice As Global.System.Nullable(Of Single), _
                    ByVal CustomerGroupID As Global.System.Nullable(Of Short)) As kartrisDBData.SearchDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (keyWordsList Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(keyWordsList, String)
            End If
            If (LANG_ID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LANG_ID.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PageIndex.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(PageIndex.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RowsPerPage.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(RowsPerPage.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TotalResultProducts.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(TotalResultProducts.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MinPrice.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(MinPrice.Value, Single)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MaxPrice.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(MaxPrice.Value, Single)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CustomerGroupID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(CustomerGroupID.Value, Short)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisDBData.SearchDataTable = New kartrisDBData.SearchDataTable()
            Me.Adapter.Fill(dataTable)
            If (Me.Adapter.SelectCommand.Parameters(5).Value Is Nothing) OrElse (Me.Adapter.SelectCommand.Parameters(5).Value.GetType() Is GetType(Global.System.DBNull)) Then
                TotalResultProducts = New Global.System.Nullable(Of Integer)()
            Else
                TotalResultProducts = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(5).Value, Integer))
            End If
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function _GetBackEndSearch(ByVal searchLocation As String, _
                    ByVal keyWordsList As String, _
                    ByVal LANG_ID As Global.System.Nullable(Of Byte), _
                    ByVal PageIndex As Global.System.Nullable(Of Byte), _
                    ByVal RowsPerPage As Global.System.Nullable(Of Byte), _
                    ByRef TotalResult As Global.System.Nullable(Of Integer)) As kartrisDBData.SearchDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (searchLocation Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(searchLocation, String)
            End If
            If (keyWordsList Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(keyWordsList, String)
            End If
            If (LANG_ID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LANG_ID.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndex.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(PageIndex.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RowsPerPage.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(RowsPerPage.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TotalResult.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(TotalResult.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisDBData.SearchDataTable = New kartrisDBData.SearchDataTable()
            Me.Adapter.Fill(dataTable)
            If (Me.Adapter.SelectCommand.Parameters(6).Value Is Nothing) OrElse (Me.Adapter.SelectCommand.Parameters(6).Value.GetType() Is GetType(Global.System.DBNull)) Then
                TotalResult = New Global.System.Nullable(Of Integer)()
            Else
                TotalResult = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(6).Value, Integer))
            End If
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function _GetBackEndSearchFTS(ByVal searchLocation As String, _
                    ByVal keyWordsList As String, _
                    ByVal LANG_ID As Global.System.Nullable(Of Byte), _
                    ByVal PageIndex As Global.System.Nullable(Of Byte), _
                    ByVal RowsPerPage As Global.System.Nullable(Of Byte), _
                    ByRef TotalResult As Global.System.Nullable(Of Integer)) As kartrisDBData.SearchDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (searchLocation Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(searchLocation, String)
            End If
            If (keyWordsList Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(keyWordsList, String)
            End If
            If (LANG_ID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LANG_ID.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndex.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(PageIndex.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RowsPerPage.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(RowsPerPage.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TotalResult.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(TotalResult.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisDBData.SearchDataTable = New kartrisDBData.SearchDataTable()
            Me.Adapter.Fill(dataTable)
            If (Me.Adapter.SelectCommand.Parameters(6).Value Is Nothing) OrElse (Me.Adapter.SelectCommand.Parameters(6).Value.GetType() Is GetType(Global.System.DBNull)) Then
                TotalResult = New Global.System.Nullable(Of Integer)()
            Else
                TotalResult = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(6).Value, Integer))
            End If
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetSearchResultFTS(ByVal keyWordsList As String, _
                    ByVal LANG_ID As Global.System.Nullable(Of Byte), _
                    ByVal PageIndex As Global.System.Nullable(Of Byte), _
                    ByVal RowsPerPage As Global.System.Nullable(Of Byte), _
                    ByRef TotalResultProducts As Global.System.Nullable(Of Integer), _
                    ByVal MinPrice As Global.System.Nullable(Of Single), _
                    ByVal MaxPrice As Global.System.Nullable(Of Single), _
                    ByVal CustomerGroupID As Global.System.Nullable(Of Short)) As kartrisDBData.SearchDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (keyWordsList Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(keyWordsList, String)
            End If
            If (LANG_ID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LANG_ID.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PageIndex.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(PageIndex.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RowsPerPage.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(RowsPerPage.Value, Byte)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TotalResultProducts.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(TotalResultProducts.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MinPrice.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(MinPrice.Value, Single)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MaxPrice.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(MaxPrice.Value, Single)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CustomerGroupID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(CustomerGroupID.Value, Short)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisDBData.SearchDataTable = New kartrisDBData.SearchDataTable()
            Me.Adapter.Fill(dataTable)
            If (Me.Adapter.SelectCommand.Parameters(5).Value Is Nothing) OrElse (Me.Adapter.SelectCommand.Parameters(5).Value.GetType() Is GetType(Global.System.DBNull)) Then
                TotalResultProducts = New Global.System.Nullable(Of Integer)()
            Else
                TotalResultProducts = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(5).Value, Integer))
            End If
            Return dataTable
        End Function
    End Class

End Namespace
