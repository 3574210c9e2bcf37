Namespace kartrisBasketDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CustomersTblAdptr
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

        Private Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Function

        Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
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
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Customers"
            tableMapping.ColumnMappings.Add("CustomerUsername", "CustomerUsername")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.GetConnection()
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblKartrisCustomers] WHERE (([CustomerID] = @Original_CustomerID) A" & _
                "ND ([CustomerStatus] = 2))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.GetConnection()
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblKartrisCustomers] ([CustomerUsername]) VALUES (@CustomerUsername" & _
                ")"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerUsername", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.GetConnection()
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblKartrisCustomers] SET [CustomerUsername] = @CustomerUsername WHERE (" & _
                "[CustomerID] = @Original_CustomerID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerUsername", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(31) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.GetConnection()
            Me._commandCollection(0).CommandText = "SELECT CustomerID, CustomerUsername, CustomerPassword, CustomerEmail, CustomerAf" & _
                "filiateCommission, CustomerDateCreated, CustomerDateModified, CustomerGlobalDis" & _
                "count, CustomerSpecialDiscount, CustomerStatus, CustomerUICultureName, CustomerT" & _
                "otalSpend, AffiliateID, AffiliateType, AffiliateRevenueModel, CustomerConfirmIP," & _
                " CustomerConfirmDate, CustomerNotes FROM tblKartrisCustomers"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.GetConnection()
            Me._commandCollection(1).CommandText = "spKartrisCustomerAffiliate_AddPayments"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.GetConnection()
            Me._commandCollection(2).CommandText = "spKartrisCustomerAffiliate_GetCommission"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Paid", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexStart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexEnd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.GetConnection()
            Me._commandCollection(3).CommandText = "spKartrisCustomerAffiliate_GetReport"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReportMonth", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReportYear", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReportStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Paid", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexStart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexEnd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.GetConnection()
            Me._commandCollection(4).CommandText = "spKartrisCustomerAffiliate_UpdateOrders"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliatePaymentID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.GetConnection()
            Me._commandCollection(5).CommandText = "spKartrisCustomer_ConfirmMail"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@U_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfirmDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfirmIP", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.GetConnection()
            Me._commandCollection(6).CommandText = StringResolver.Lookup(-1389276220)
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.GetConnection()
            Me._commandCollection(7).CommandText = StringResolver.Lookup(-1389277176)
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WishListsID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.GetConnection()
            Me._commandCollection(8).CommandText = "spKartris_GetAffiliateData"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Month", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Year", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.GetConnection()
            Me._commandCollection(9).CommandText = "spKartrisCustomers_GetCategoryID"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.GetConnection()
            Me._commandCollection(10).CommandText = "spKartrisCustomers_GetCustomer"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.GetConnection()
            Me._commandCollection(11).CommandText = "spKartrisCustomers_GetCustomerDiscount"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bitAdd", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.GetConnection()
            Me._commandCollection(12).CommandText = "spKartrisCustomers_GetCustomerGroupPrice"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersionID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.GetConnection()
            Me._commandCollection(13).CommandText = "spKartrisCustomers_GetCustomerOrders"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexStart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexEnd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.GetConnection()
            Me._commandCollection(14).CommandText = "spKartrisCustomerCustomizations_GetCustomizations"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@V_ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.GetConnection()
            Me._commandCollection(15).CommandText = "spKartrisCustomers_GetDownloadableProducts"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@U_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MustBeShipped", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvailableUpTo", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 16, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.GetConnection()
            Me._commandCollection(16).CommandText = "spKartrisCustomers_GetInvoice"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@O_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@U_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.GetConnection()
            Me._commandCollection(17).CommandText = "spKartrisCustomers_GetOptionText"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketItemID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.GetConnection()
            Me._commandCollection(18).CommandText = "spKartrisCustomers_GetOrderDetails"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@O_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.GetConnection()
            Me._commandCollection(19).CommandText = "spKartrisCustomers_GetOrderHandlingCharge"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShippingCountryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxBand", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.GetConnection()
            Me._commandCollection(20).CommandText = "spKartrisCustomers_GetPromotions"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intLanguageID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.GetConnection()
            Me._commandCollection(21).CommandText = "spKartrisCustomers_GetQtyDiscount"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersionID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Quantity", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.GetConnection()
            Me._commandCollection(22).CommandText = "spKartrisCustomers_GetSavedBasket"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexStart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexEnd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.GetConnection()
            Me._commandCollection(23).CommandText = "spKartrisCustomers_GetWishList"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intType", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexStart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageIndexEnd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WishListID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Language", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.GetConnection()
            Me._commandCollection(24).CommandText = "spKartrisCustomers_LoadSavedBasket"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketSavedID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.GetConnection()
            Me._commandCollection(25).CommandText = "spKartrisCustomers_LoadWishList"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WishlistsID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.GetConnection()
            Me._commandCollection(26).CommandText = "spKartrisCustomers_SaveBasket"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketName", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.GetConnection()
            Me._commandCollection(27).CommandText = "spKartrisCustomers_SaveWishList"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WL_ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 19, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BasketID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WL_UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WL_Name", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WL_PublicPassword", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WL_Message", Global.System.Data.SqlDbType.NVarChar, 2000, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.GetConnection()
            Me._commandCollection(28).CommandText = "spKartrisCustomers_UpdateAffiliate"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateCommission", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.GetConnection()
            Me._commandCollection(29).CommandText = "spKartrisCustomers_UpdateAffiliateLog"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AffiliateID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referer", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RequestedItem", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NowOffset", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.GetConnection()
            Me._commandCollection(30).CommandText = "spKartrisCustomers_UpdateMailFormat"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailFormat", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.GetConnection()
            Me._commandCollection(31).CommandText = "spKartrisCustomers_UpdateMailSubscription"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailAddress", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SignupDateTime", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SignupIP", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SignupRandomKey", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MailFormat", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 3, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As kartrisBasketData.CustomersDataTable) As Integer
            Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function _AddAffiliatePayments(ByVal AffiliateID As Global.System.Nullable(Of Integer), ByVal NowOffset As Global.System.Nullable(Of Date)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(1)
            If (AffiliateID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(AffiliateID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NowOffset.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(NowOffset.Value, Date)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function _GetAffiliateCommission(ByVal intType As Global.System.Nullable(Of Integer), ByVal UserID As Global.System.Nullable(Of Integer), ByVal Paid As Global.System.Nullable(Of Boolean), ByVal PageIndexStart As Global.System.Nullable(Of Integer), ByVal PageIndexEnd As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(2)
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intType.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(UserID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Paid.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(Paid.Value, Boolean)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndexStart.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(PageIndexStart.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PageIndexEnd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(5).Value = CType(PageIndexEnd.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function _GetAffiliateReport(ByVal intType As Global.System.Nullable(Of Byte), ByVal ReportMonth As Global.System.Nullable(Of Integer), ByVal ReportYear As Global.System.Nullable(Of Integer), ByVal ReportStartDate As Global.System.Nullable(Of Date), ByVal Paid As Global.System.Nullable(Of Boolean), ByVal AffiliateID As Global.System.Nullable(Of Integer), ByVal PageIndexStart As Global.System.Nullable(Of Integer), ByVal PageIndexEnd As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(3)
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intType.Value, Byte)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ReportMonth.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(ReportMonth.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ReportYear.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(ReportYear.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ReportStartDate.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(ReportStartDate.Value, Date)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Paid.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(5).Value = CType(Paid.Value, Boolean)
            Else
                Me.GetAdapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AffiliateID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(6).Value = CType(AffiliateID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PageIndexStart.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(7).Value = CType(PageIndexStart.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PageIndexEnd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(8).Value = CType(PageIndexEnd.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function ConfirmMail(ByVal U_ID As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal ConfirmDate As Global.System.Nullable(Of Date), ByVal ConfirmIP As String) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(5)
            If (U_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(U_ID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Password Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(Password, String)
            End If
            If (ConfirmDate.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(ConfirmDate.Value, Date)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ConfirmIP Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(ConfirmIP, String)
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetAffiliateData(ByVal Type As Global.System.Nullable(Of Short), ByVal AffiliateID As Global.System.Nullable(Of Integer), ByVal Month As Global.System.Nullable(Of Short), ByVal Year As Global.System.Nullable(Of Short)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(8)
            If (Type.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(Type.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AffiliateID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(AffiliateID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Month.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(Month.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Year.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(Year.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCategoryID(ByVal ProductID As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(9)
            If (ProductID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(ProductID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCustomer(ByVal UserID As Global.System.Nullable(Of Integer), ByVal Email As String, ByVal Password As String) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(10)
            If (UserID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(UserID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(Email, String)
            End If
            If (Password Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(Password, String)
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCustomerDiscount(ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal bitAdd As Global.System.Nullable(Of Boolean)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(11)
            If (CustomerID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(CustomerID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (bitAdd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(bitAdd.Value, Boolean)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCustomerGroupPrice(ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal VersionID As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(12)
            If (CustomerID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(CustomerID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (VersionID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(VersionID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCustomerOrders(ByVal intType As Global.System.Nullable(Of Short), ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal PageIndexStart As Global.System.Nullable(Of Integer), ByVal PageIndexEnd As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(13)
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intType.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CustomerID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(CustomerID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PageIndexStart.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(PageIndexStart.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndexEnd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(PageIndexEnd.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetCustomization(ByVal V_ID As Global.System.Nullable(Of Long)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(14)
            If (V_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(V_ID.Value, Long)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDownloadableProducts(ByVal U_ID As Global.System.Nullable(Of Integer), ByVal MustBeShipped As Global.System.Nullable(Of Boolean), ByVal AvailableUpTo As Global.System.Nullable(Of Date)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(15)
            If (U_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(U_ID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (MustBeShipped.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(MustBeShipped.Value, Boolean)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AvailableUpTo.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(AvailableUpTo.Value, Date)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetInvoice(ByVal O_ID As Global.System.Nullable(Of Integer), ByVal U_ID As Global.System.Nullable(Of Integer), ByVal intType As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(16)
            If (O_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(O_ID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (U_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(U_ID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(intType.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetOptionText(ByVal LanguageID As Global.System.Nullable(Of Integer), ByVal BasketItemID As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(17)
            If (LanguageID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(LanguageID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BasketItemID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(BasketItemID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetOrderDetails(ByVal O_ID As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(18)
            If (O_ID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(O_ID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetOrderHandlingCharge(ByVal ShippingCountryID As Global.System.Nullable(Of Integer), ByVal TaxBand As Global.System.Nullable(Of Double)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(19)
            If (ShippingCountryID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(ShippingCountryID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (TaxBand.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(TaxBand.Value, Double)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetPromotions(ByVal intLanguageID As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(20)
            If (intLanguageID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intLanguageID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetQtyDiscount(ByVal VersionID As Global.System.Nullable(Of Integer), ByVal Quantity As Global.System.Nullable(Of Double)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(21)
            If (VersionID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(VersionID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Quantity.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(Quantity.Value, Double)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetSavedBasket(ByVal intType As Global.System.Nullable(Of Short), ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal PageIndexStart As Global.System.Nullable(Of Integer), ByVal PageIndexEnd As Global.System.Nullable(Of Integer)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(22)
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intType.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CustomerID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(CustomerID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PageIndexStart.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(PageIndexStart.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndexEnd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(PageIndexEnd.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetWishList(ByVal intType As Global.System.Nullable(Of Short), ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal PageIndexStart As Global.System.Nullable(Of Integer), ByVal PageIndexEnd As Global.System.Nullable(Of Integer), ByVal WishListID As Global.System.Nullable(Of Integer), ByVal Email As String, ByVal Password As String, ByVal Language As Global.System.Nullable(Of Byte)) As kartrisBasketData.CustomersDataTable
            Me.GetAdapter.SelectCommand = Me.CommandCollection(23)
            If (intType.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(1).Value = CType(intType.Value, Short)
            Else
                Me.GetAdapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CustomerID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(2).Value = CType(CustomerID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PageIndexStart.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(3).Value = CType(PageIndexStart.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PageIndexEnd.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(4).Value = CType(PageIndexEnd.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WishListID.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(5).Value = CType(WishListID.Value, Integer)
            Else
                Me.GetAdapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(6).Value = CType(Email, String)
            End If
            If (Password Is Nothing) Then
                Me.GetAdapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.GetAdapter.SelectCommand.Parameters(7).Value = CType(Password, String)
            End If
            If (Language.HasValue = True) Then
                Me.GetAdapter.SelectCommand.Parameters(8).Value = CType(Language.Value, Byte)
            Else
                Me.GetAdapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As kartrisBasketData.CustomersDataTable = New kartrisBasketData.CustomersDataTable()
            Me.GetAdapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As kartrisBasketData.CustomersDataTable) As Integer
            Return Me.GetAdapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As kartrisBasketData) As Integer
            Return Me.GetAdapter.Update(dataSet, "Customers")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.GetAdapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function _UpdateAffiliateOrders(ByVal intType As Global.System.Nullable(Of Integer), ByVal AffiliatePaymentID As Global.System.Nullable(Of Integer), ByVal OrderID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (intType.HasValue = True) Then
                command.Parameters(1).Value = CType(intType.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AffiliatePaymentID.HasValue = True) Then
                command.Parameters(2).Value = CType(AffiliatePaymentID.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OrderID.HasValue = True) Then
                command.Parameters(3).Value = CType(OrderID.Value, Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function DeleteSavedBasket(ByVal BasketID As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (BasketID.HasValue = True) Then
                command.Parameters(1).Value = CType(BasketID.Value, Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function DeleteWishList(ByVal WishListsID As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (WishListsID.HasValue = True) Then
                command.Parameters(1).Value = CType(WishListsID.Value, Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function LoadSavedBasket(ByVal BasketSavedID As Global.System.Nullable(Of Long), ByVal BasketID As Global.System.Nullable(Of Long), ByVal NowOffset As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(24)
            If (BasketSavedID.HasValue = True) Then
                command.Parameters(1).Value = CType(BasketSavedID.Value, Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BasketID.HasValue = True) Then
                command.Parameters(2).Value = CType(BasketID.Value, Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NowOffset.HasValue = True) Then
                command.Parameters(3).Value = CType(NowOffset.Value, Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function LoadWishlist(ByVal WishlistsID As Global.System.Nullable(Of Long), ByVal BasketID As Global.System.Nullable(Of Long), ByVal NowOffset As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(25)
            If (WishlistsID.HasValue = True) Then
                command.Parameters(1).Value = CType(WishlistsID.Value, Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BasketID.HasValue = True) Then
                command.Parameters(2).Value = CType(BasketID.Value, Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NowOffset.HasValue = True) Then
                command.Parameters(3).Value = CType(NowOffset.Value, Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function SaveBasket(ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal BasketName As String, ByVal BasketID As Global.System.Nullable(Of Long), ByVal NowOffset As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(26)
            If (CustomerID.HasValue = True) Then
                command.Parameters(1).Value = CType(CustomerID.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BasketName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(BasketName, String)
            End If
            If (BasketID.HasValue = True) Then
                command.Parameters(3).Value = CType(BasketID.Value, Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (NowOffset.HasValue = True) Then
                command.Parameters(4).Value = CType(NowOffset.Value, Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function SaveWishList(ByVal WL_ID As Global.System.Nullable(Of Long), ByVal BasketID As Global.System.Nullable(Of Integer), ByVal WL_UserID As Global.System.Nullable(Of Integer), ByVal WL_Name As String, ByVal WL_PublicPassword As String, ByVal WL_Message As String, ByVal NowOffset As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(27)
            If (WL_ID.HasValue = True) Then
                command.Parameters(1).Value = CType(WL_ID.Value, Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BasketID.HasValue = True) Then
                command.Parameters(2).Value = CType(BasketID.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (WL_UserID.HasValue = True) Then
                command.Parameters(3).Value = CType(WL_UserID.Value, Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (WL_Name Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(WL_Name, String)
            End If
            If (WL_PublicPassword Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(WL_PublicPassword, String)
            End If
            If (WL_Message Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(WL_Message, String)
            End If
            If (NowOffset.HasValue = True) Then
                command.Parameters(7).Value = CType(NowOffset.Value, Date)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function UpdateAffiliate(ByVal Type As Global.System.Nullable(Of Short), ByVal UserID As Global.System.Nullable(Of Integer), ByVal AffiliateCommission As Global.System.Nullable(Of Double), ByVal AffiliateID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(28)
            If (Type.HasValue = True) Then
                command.Parameters(1).Value = CType(Type.Value, Short)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = True) Then
                command.Parameters(2).Value = CType(UserID.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AffiliateCommission.HasValue = True) Then
                command.Parameters(3).Value = CType(AffiliateCommission.Value, Double)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AffiliateID.HasValue = True) Then
                command.Parameters(4).Value = CType(AffiliateID.Value, Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function UpdateAffiliateLog(ByVal AffiliateID As Global.System.Nullable(Of Integer), ByVal Referer As String, ByVal IP As String, ByVal RequestedItem As String, ByVal NowOffset As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(29)
            If (AffiliateID.HasValue = True) Then
                command.Parameters(1).Value = CType(AffiliateID.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Referer Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Referer, String)
            End If
            If (IP Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(IP, String)
            End If
            If (RequestedItem Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(RequestedItem, String)
            End If
            If (NowOffset.HasValue = True) Then
                command.Parameters(5).Value = CType(NowOffset.Value, Date)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function UpdateMailFormat(ByVal LanguageID As Global.System.Nullable(Of Integer), ByVal UserID As Global.System.Nullable(Of Integer), ByVal MailFormat As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(30)
            If (LanguageID.HasValue = True) Then
                command.Parameters(1).Value = CType(LanguageID.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = True) Then
                command.Parameters(2).Value = CType(UserID.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MailFormat Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(MailFormat, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function UpdateMailingList(ByVal EmailAddress As String, ByVal SignupDateTime As Global.System.Nullable(Of Date), ByVal SignupIP As String, ByVal SignupRandomKey As String, ByVal MailFormat As String, ByVal LanguageID As Global.System.Nullable(Of Byte)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(31)
            If (EmailAddress Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(EmailAddress, String)
            End If
            If (SignupDateTime.HasValue = True) Then
                command.Parameters(2).Value = CType(SignupDateTime.Value, Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SignupIP Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(SignupIP, String)
            End If
            If (SignupRandomKey Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(SignupRandomKey, String)
            End If
            If (MailFormat Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(MailFormat, String)
            End If
            If (LanguageID.HasValue = True) Then
                command.Parameters(6).Value = CType(LanguageID.Value, Byte)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
