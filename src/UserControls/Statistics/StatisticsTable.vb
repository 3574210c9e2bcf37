''' <summary>
''' Fills the statistics controls' grids: the rows of one stored procedure of the statistics.
''' </summary>
Friend Module StatisticsTable

    Friend Sub Show(ByVal gvwStats As System.Web.UI.WebControls.GridView, ByVal strProcedure As String, ByVal ParamArray parameters() As System.Data.SqlClient.SqlParameter)
        Using da As New System.Data.SqlClient.SqlDataAdapter(strProcedure, System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.Parameters.AddRange(parameters)
            Dim tbl As New DataTable
            da.Fill(tbl)
            gvwStats.DataSource = tbl
            gvwStats.DataBind()
        End Using
    End Sub

End Module
