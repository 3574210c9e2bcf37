''' <summary>
''' Test helper: puts the tests' own rows into MariaDB and takes them out again, through the
''' SQL Server stand-in. Results are read only through the program's classes.
''' </summary>
Public Module Db

    ''' <summary>Runs SQL with @p0, @p1, … parameters; gives the number of rows it changed.</summary>
    Public Function Exec(sql As String, ParamArray values As Object()) As Integer
        Return Run(sql, values, Function(cmd) cmd.ExecuteNonQuery())
    End Function

    ''' <summary>Runs SQL with @p0, @p1, … parameters; gives the first value it selects.</summary>
    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Return Run(sql, values, Function(cmd) cmd.ExecuteScalar())
    End Function

    Private Function Run(Of T)(sql As String, values As Object(), execute As Func(Of System.Data.SqlClient.SqlCommand, T)) As T
        Dim connectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        Using cn As New System.Data.SqlClient.SqlConnection(connectionString), cmd As New System.Data.SqlClient.SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Return execute(cmd)
        End Using
    End Function

End Module
