''' <summary>
''' Test helper: puts the tests' own rows into MariaDB and takes them out again, through the
''' SQL Server stand-in. Results are read only through the program's classes.
''' </summary>
Public Module Db

    Private ReadOnly Property ConnectionString As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Get
    End Property

    ''' <summary>Runs SQL with @p0, @p1, … parameters; gives the number of rows it changed.</summary>
    Public Function Exec(sql As String, ParamArray values As Object()) As Integer
        Using cn As New System.Data.SqlClient.SqlConnection(ConnectionString), cmd As New System.Data.SqlClient.SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Runs SQL with @p0, @p1, … parameters; gives the first value it selects.</summary>
    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using cn As New System.Data.SqlClient.SqlConnection(ConnectionString), cmd As New System.Data.SqlClient.SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
