Namespace kartrisReviewsDataTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version" & _
        "=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class ReviewsTblAdptr
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

		Private _connection As Global.System.Data.SqlClient.SqlConnection

		Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

		Private _clearBeforeFill As Boolean

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitAdapter()
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
			tableMapping.SourceTable = StringResolver.Lookup(-1389352717)
			tableMapping.DataSetTable = StringResolver.Lookup(-1389325836)
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389260637), StringResolver.Lookup(-1389260637))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301737), StringResolver.Lookup(-1389301737))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301599), StringResolver.Lookup(-1389301599))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389260652), StringResolver.Lookup(-1389260652))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301757), StringResolver.Lookup(-1389301757))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301645), StringResolver.Lookup(-1389301645))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301584), StringResolver.Lookup(-1389301584))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301662), StringResolver.Lookup(-1389301662))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301696), StringResolver.Lookup(-1389301696))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301675), StringResolver.Lookup(-1389301675))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389260671), StringResolver.Lookup(-1389260671))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389260565), StringResolver.Lookup(-1389260565))
			tableMapping.ColumnMappings.Add(StringResolver.Lookup(-1389301622), StringResolver.Lookup(-1389301622))
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.DeleteCommand.Connection = Me.GetConnection
			Me._adapter.DeleteCommand.CommandText = StringResolver.Lookup(-1389257518)
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257424), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, StringResolver.Lookup(-1389260637), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.InsertCommand.Connection = Me.GetConnection
			Me._adapter.InsertCommand.CommandText = StringResolver.Lookup(-1389257445)
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257350), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, StringResolver.Lookup(-1389301737), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257369), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, StringResolver.Lookup(-1389301599), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257391), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, StringResolver.Lookup(-1389260652), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257285), Global.System.Data.SqlDbType.NVarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301757), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257304), Global.System.Data.SqlDbType.NVarChar, 4000, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301645), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257320), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, StringResolver.Lookup(-1389301584), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257338), Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301662), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257226), Global.System.Data.SqlDbType.NVarChar, 75, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301696), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257241), Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301675), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257261), Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 16, 0, StringResolver.Lookup(-1389260671), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258182), Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 16, 0, StringResolver.Lookup(-1389260565), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258207), Global.System.Data.SqlDbType.Char, 1, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301622), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.UpdateCommand.Connection = Me.GetConnection
			Me._adapter.UpdateCommand.CommandText = StringResolver.Lookup(-1389258223)
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257350), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, StringResolver.Lookup(-1389301737), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257369), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, StringResolver.Lookup(-1389301599), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257391), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, StringResolver.Lookup(-1389260652), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257285), Global.System.Data.SqlDbType.NVarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301757), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257304), Global.System.Data.SqlDbType.NVarChar, 4000, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301645), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257320), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, StringResolver.Lookup(-1389301584), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257338), Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301662), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257226), Global.System.Data.SqlDbType.NVarChar, 75, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301696), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257241), Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301675), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257261), Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 16, 0, StringResolver.Lookup(-1389260671), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258182), Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 16, 0, StringResolver.Lookup(-1389260565), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258207), Global.System.Data.SqlDbType.Char, 1, Global.System.Data.ParameterDirection.Input, 0, 0, StringResolver.Lookup(-1389301622), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389257424), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, StringResolver.Lookup(-1389260637), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258129), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, StringResolver.Lookup(-1389260637), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection
			Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(0).Connection = Me.GetConnection
			Me._commandCollection(0).CommandText = StringResolver.Lookup(-1389258143)
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(1).Connection = Me.GetConnection
			Me._commandCollection(1).CommandText = StringResolver.Lookup(-1389258176)
			Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258086), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(2).Connection = Me.GetConnection
			Me._commandCollection(2).CommandText = StringResolver.Lookup(-1389258102)
			Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258018), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(3).Connection = Me.GetConnection
			Me._commandCollection(3).CommandText = StringResolver.Lookup(-1389258036)
			Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(4).Connection = Me.GetConnection
			Me._commandCollection(4).CommandText = StringResolver.Lookup(-1389257942)
			Me._commandCollection(4).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389334853), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258018), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(5).Connection = Me.GetConnection
			Me._commandCollection(5).CommandText = StringResolver.Lookup(-1389257857)
			Me._commandCollection(5).CommandType = Global.System.Data.CommandType.StoredProcedure
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389352642), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389334853), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringResolver.Lookup(-1389258018), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function _GetByID(ByVal ReviewID As Global.System.Nullable(Of Short)) As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(1)
			If (ReviewID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(1).Value = CType(ReviewID.Value,Short)
			Else
				Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function _GetByLanguage(ByVal LanguageID As Global.System.Nullable(Of Byte)) As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(2)
			If (LanguageID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value,Byte)
			Else
				Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function _GetData() As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(3)
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function _GetReviewsByProductID(ByVal ProductID As Global.System.Nullable(Of Integer), ByVal LanguageID As Global.System.Nullable(Of Byte)) As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(4)
			If (ProductID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProductID.Value,Integer)
			Else
				Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (LanguageID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(2).Value = CType(LanguageID.Value,Byte)
			Else
				Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function GetReviewsByProductID(ByVal ProductID As Global.System.Nullable(Of Integer), ByVal LanguageID As Global.System.Nullable(Of Byte)) As kartrisReviewsData.ReviewsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(5)
			If (ProductID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProductID.Value,Integer)
			Else
				Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (LanguageID.HasValue = true) Then
				Me.Adapter.SelectCommand.Parameters(2).Value = CType(LanguageID.Value,Byte)
			Else
				Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			Dim dataTable As kartrisReviewsData.ReviewsDataTable = New kartrisReviewsData.ReviewsDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As kartrisReviewsData.ReviewsDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As kartrisReviewsData) As Integer
			Return Me.Adapter.Update(dataSet, StringResolver.Lookup(-1389325836))
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_REV_ID As Global.System.Nullable(Of Short)) As Integer
			If (Original_REV_ID.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_REV_ID.Value,Short)
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal REV_ProductID As Global.System.Nullable(Of Integer), ByVal REV_LanguageID As Global.System.Nullable(Of Byte), ByVal REV_CustomerID As Global.System.Nullable(Of Integer), ByVal REV_Title As String, ByVal REV_Text As String, ByVal REV_Rating As Global.System.Nullable(Of Byte), ByVal REV_Name As String, ByVal REV_Email As String, ByVal REV_Location As String, ByVal REV_DateCreated As Global.System.Nullable(Of Date), ByVal REV_DateLastUpdated As Global.System.Nullable(Of Date), ByVal REV_Live As String) As Integer
			If (REV_ProductID.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(REV_ProductID.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (REV_LanguageID.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(REV_LanguageID.Value,Byte)
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			If (REV_CustomerID.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(REV_CustomerID.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			End If
			If (REV_Title Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(REV_Title,String)
			End If
			If (REV_Text Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(REV_Text,String)
			End If
			If (REV_Rating.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(REV_Rating.Value,Byte)
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			End If
			If (REV_Name Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(REV_Name,String)
			End If
			If (REV_Email Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(REV_Email,String)
			End If
			If (REV_Location Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(REV_Location,String)
			End If
			If (REV_DateCreated.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(REV_DateCreated.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (REV_DateLastUpdated.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(REV_DateLastUpdated.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
			End If
			If (REV_Live Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(12).Value = CType(REV_Live,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal REV_ProductID As Global.System.Nullable(Of Integer), ByVal REV_LanguageID As Global.System.Nullable(Of Byte), ByVal REV_CustomerID As Global.System.Nullable(Of Integer), ByVal REV_Title As String, ByVal REV_Text As String, ByVal REV_Rating As Global.System.Nullable(Of Byte), ByVal REV_Name As String, ByVal REV_Email As String, ByVal REV_Location As String, ByVal REV_DateCreated As Global.System.Nullable(Of Date), ByVal REV_DateLastUpdated As Global.System.Nullable(Of Date), ByVal REV_Live As String, ByVal Original_REV_ID As Global.System.Nullable(Of Short), ByVal REV_ID As Global.System.Nullable(Of Short)) As Integer
			If (REV_ProductID.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(REV_ProductID.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (REV_LanguageID.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(REV_LanguageID.Value,Byte)
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			If (REV_CustomerID.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(REV_CustomerID.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			End If
			If (REV_Title Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(REV_Title,String)
			End If
			If (REV_Text Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(REV_Text,String)
			End If
			If (REV_Rating.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(REV_Rating.Value,Byte)
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			End If
			If (REV_Name Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(REV_Name,String)
			End If
			If (REV_Email Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(REV_Email,String)
			End If
			If (REV_Location Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(REV_Location,String)
			End If
			If (REV_DateCreated.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(REV_DateCreated.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (REV_DateLastUpdated.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(REV_DateLastUpdated.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
			End If
			If (REV_Live Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(REV_Live,String)
			End If
			If (Original_REV_ID.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_REV_ID.Value,Short)
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
			End If
			If (REV_ID.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(REV_ID.Value,Short)
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
	End Class
	
End Namespace
