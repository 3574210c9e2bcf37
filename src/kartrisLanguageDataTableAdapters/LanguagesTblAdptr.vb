Namespace kartrisLanguageDataTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve the languages.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class LanguagesTblAdptr
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Made on first use by GetConnection and shared by the command below.
        ''' </summary>
        Private _connection As System.Data.SqlClient.SqlConnection

        Private _commandCollection() As System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Builds the connection once from the ConnectionString entry; later calls return the same
        ''' object, open or closed.
        ''' </summary>
        Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
            If (Me._connection Is Nothing) Then
                Me._connection = New System.Data.SqlClient.SqlConnection()
                Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
            End If
            Return Me._connection
        End Function

        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    ' Upper bound 0, so the array holds exactly the one command set up below.
                    Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
                    Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
                    Me._commandCollection(0).Connection = Me.GetConnection
                    Me._commandCollection(0).CommandText = "spKartrisLanguages_GetIDByCulture"
                    Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
                    ' The parameter is created once and only its value changes per call, so the
                    ' command object is reused.
                    Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_Culture", System.Data.SqlDbType.NVarChar, 50))
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' The ID of the language of a culture such as "en-GB"; Nothing when no language has it.
        ''' </summary>
        Public Overridable Function _GetIDByCulture(ByVal LANG_Culture As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(0)
            ' Nothing becomes DBNull, since a parameter whose Value is Nothing counts as not
            ' supplied.
            command.Parameters(0).Value = If(LANG_Culture Is Nothing, CObj(System.DBNull.Value), LANG_Culture)
            ' Opens only a closed connection, but the Finally closes it in every case, even if it
            ' was open before the call.
            If (command.Connection.State <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                ' ExecuteScalar gives Nothing for no row and DBNull for a NULL first column; both
                ' come back as Nothing, which GetLanguageIDByCulture_s turns into an
                ' ArgumentException.
                If ((returnValue Is Nothing) OrElse (returnValue Is System.DBNull.Value)) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                ' Runs even when the query throws.
                command.Connection.Close
            End Try
        End Function

    End Class

End Namespace
