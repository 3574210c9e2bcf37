' Wraps five SQL Server stored procedures behind typed methods; each method fills one prepared
' SqlCommand, runs it, and returns both the scalar result and the value of an InputOutput
' parameter. The commands are built once, on the first read of CommandCollection, and are then
' reused by every later call, so each method rewrites all of its parameter values before
' executing. Every method follows the same path. It maps empty Nullable or Nothing arguments to
' DBNull and opens the command's own connection only when it is not already open. It then calls
' ExecuteScalar, closes the connection only if it was closed beforehand, and copies the output
' parameter back into the caller's ByRef argument.
Option Strict Off
Option Explicit On

Namespace kartrisProductsDataTableAdapters
    
    ''' <summary>
    ''' Deriving from Component lets the class sit on a design surface, and
    ''' DataObjectAttribute(true) offers it as a source for object data binding. The lazily built
    ''' command array is its only state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProductQTblAdptr
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds five commands, indexed 0 to 4. Each index is tied to one stored procedure and one
        ''' public method, so the index used inside a method must match the slot filled in
        ''' InitCommandCollection. The field stays Nothing until CommandCollection is first read.
        ''' </summary>
        Private _commandCollection() As System.Data.IDbCommand
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.IDbCommand()
            Get
                ' The first caller pays for creating all five commands and their connections.
                ' Later calls get the same array, so parameter values from a previous call are
                ' still present until they are overwritten.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array bound of 4 gives five slots, 0 to 4, so adding a command means raising
            ' this bound.
            Me._commandCollection = New System.Data.IDbCommand(4) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand
            ' Each command gets its own SqlConnection, built from the connection string whose name
            ' StringResolver.Lookup returns. The connection is created here but not opened;
            ' opening is left to the calling method. If the configuration has no entry under that
            ' name, ConnectionStrings returns Nothing and reading ConnectionString throws.
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString)
            ' The brackets quote the procedure name as one identifier. CommandType.StoredProcedure
            ' makes SqlClient call the procedure by name with the parameters added below, instead
            ' of running the text as a batch.
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandText = "[spKartrisProductQ_GetTotalByCatID]"
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            ' Parameter 0 of every command receives the procedure's RETURN status. No method in
            ' this class reads it, so callers see only the scalar result and the InputOutput
            ' parameter. The precision bytes 10, 3 and 5 used throughout match the digit counts of
            ' Int, TinyInt and SmallInt.
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReturnValue", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The procedure matches parameters by name, but the methods set values by position:
            ' here 1 is @LANG_ID, 2 is @CAT_ID and 3 is @CGroupID. Reordering these Add calls
            ' would therefore send values to the wrong parameters.
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, CType(3,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@CAT_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@CGroupID", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, CType(5,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This is InputOutput rather than Output, so whatever the caller holds in
            ' TotalProducts is also sent to the procedure. GetTotalByCatID_s reads this slot back
            ' after execution.
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TotalProducts", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.InputOutput, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString)
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandText = "[spKartrisProducts_GetAttributeValue]"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReturnValue", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @P_ID is SmallInt here while the other product commands declare it Int, which is why
            ' GetAttributeValue_s takes a Short.
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@P_ID", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, CType(5,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ATTRIB_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, CType(3,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Size 50 bounds the string in both directions: SqlClient truncates an NVarChar value
            ' to Size characters. An attribute value longer than 50 characters therefore comes
            ' back cut short.
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ATTRIBV_Value", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.InputOutput, CType(0,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString)
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandText = "[spKartrisProducts_GetProductType]"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReturnValue", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@P_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Char of size 1 means the product type travels as a single-character string.
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@P_Type", System.Data.SqlDbType.[Char], 1, System.Data.ParameterDirection.InputOutput, CType(0,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString)
            ' This is a different procedure from slot 0 despite the similar name, and it takes no
            ' customer group. Its count arrives in @Return_Value, an ordinary InputOutput
            ' parameter, separate from the @ReturnValue status parameter at index 0.
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandText = "[spKartrisProducts_GetTotalByCatID]"
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReturnValue", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@LANG_ID", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, CType(3,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@CAT_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Return_Value", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.InputOutput, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings(StringResolver.Lookup(-1389312745)).ConnectionString)
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandText = "[spKartrisProductQ_GetCustomerGroup]"
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReturnValue", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@P_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, CType(10,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Like @P_Type, this one-character InputOutput value is what _GetCustomerGroup copies
            ' back to its caller.
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@P_CustomerGroup", System.Data.SqlDbType.[Char], 1, System.Data.ParameterDirection.InputOutput, CType(0,Byte), CType(0,Byte), Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetTotalByCatID_s(ByVal LANG_ID As System.Nullable(Of Byte), ByVal CAT_ID As System.Nullable(Of Integer), ByVal CGroupID As System.Nullable(Of Short), ByRef TotalProducts As System.Nullable(Of Integer)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),System.Data.SqlClient.SqlCommand)
            ' An empty Nullable is sent as DBNull, so the procedure receives SQL NULL. The Else
            ' branch is needed because the command is shared and would otherwise keep the previous
            ' call's value.
            If (LANG_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(LANG_ID.Value,Byte)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (CAT_ID.HasValue = true) Then
                command.Parameters(2).Value = CType(CAT_ID.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (CGroupID.HasValue = true) Then
                command.Parameters(3).Value = CType(CGroupID.Value,Short)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            If (TotalProducts.HasValue = true) Then
                command.Parameters(4).Value = CType(TotalProducts.Value,Integer)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            ' The prior state is recorded so that a connection opened here is closed again
            ' afterwards.
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            ' State is a flag enumeration, so the test masks the Open bit and calls Open for any
            ' state without it, such as Closed. Open runs before the Try, so if it throws there is
            ' nothing to close.
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                ' ExecuteScalar returns the first column of the first row of the first result set,
                ' or Nothing when the procedure yields no rows. Output parameter values become
                ' readable once the reader behind it is closed, which ExecuteScalar does before
                ' returning.
                returnValue = command.ExecuteScalar
            Finally
                ' Finally runs even when ExecuteScalar throws, so a connection this method opened
                ' is not left open after a database error. In that case the output parameter is
                ' never copied back.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Both Nothing and DBNull become an empty Nullable, so a NULL output cannot be told
            ' apart from an unset one. The ByRef argument is overwritten on every successful call,
            ' replacing what the caller passed in.
            If ((command.Parameters(4).Value Is Nothing)  _
                        OrElse (command.Parameters(4).Value.GetType Is GetType(System.DBNull))) Then
                TotalProducts = New System.Nullable(Of Integer)()
            Else
                TotalProducts = New System.Nullable(Of Integer)(CType(command.Parameters(4).Value,Integer))
            End If
            ' A DBNull scalar is returned as Nothing, so "no row" and "NULL in the first column"
            ' look the same to the caller.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Fetches one attribute value for a product, attribute and language from the slot 1
        ''' procedure; the text arrives through ATTRIBV_Value and the scalar result is returned as
        ''' Object. P_ID must fit a Short, so product ids above 32767 cannot be passed here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetAttributeValue_s(ByVal P_ID As System.Nullable(Of Short), ByVal ATTRIB_ID As System.Nullable(Of Integer), ByVal LANG_ID As System.Nullable(Of Byte), ByRef ATTRIBV_Value As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(1),System.Data.SqlClient.SqlCommand)
            If (P_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(P_ID.Value,Short)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (ATTRIB_ID.HasValue = true) Then
                command.Parameters(2).Value = CType(ATTRIB_ID.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (LANG_ID.HasValue = true) Then
                command.Parameters(3).Value = CType(LANG_ID.Value,Byte)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            ' Strings are reference types, so absence is tested with Is Nothing instead of
            ' HasValue. Only Nothing is turned into DBNull; any other string is sent as given.
            If (ATTRIBV_Value Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(ATTRIBV_Value,String)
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
            ' Copies the returned text back, or Nothing for a NULL output. With Option Strict Off,
            ' this CType converts the Object parameter value at run time.
            If ((command.Parameters(4).Value Is Nothing)  _
                        OrElse (command.Parameters(4).Value.GetType Is GetType(System.DBNull))) Then
                ATTRIBV_Value = Nothing
            Else
                ATTRIBV_Value = CType(command.Parameters(4).Value,String)
            End If
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Looks up a product's type through the slot 2 procedure and returns the one-character
        ''' type string through P_Type. Whatever P_Type held on entry is also sent as the input half
        ''' of the InputOutput parameter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function _GetProductType_s(ByVal P_ID As System.Nullable(Of Integer), ByRef P_Type As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(2),System.Data.SqlClient.SqlCommand)
            If (P_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(P_ID.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (P_Type Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(P_Type,String)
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
            ' The output is at index 2 here because this command has only one input before it;
            ' each method's indexes follow its own command's Add order.
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(System.DBNull))) Then
                P_Type = Nothing
            Else
                P_Type = CType(command.Parameters(2).Value,String)
            End If
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Runs the slot 3 procedure for a language and category, returning the count through the
        ''' ByRef Return_Value and the scalar result as the function value. Unlike
        ''' GetTotalByCatID_s, it passes no customer group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function _GetTotalByCatID_s(ByVal LANG_ID As System.Nullable(Of Byte), ByVal CAT_ID As System.Nullable(Of Integer), ByRef Return_Value As System.Nullable(Of Integer)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(3),System.Data.SqlClient.SqlCommand)
            If (LANG_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(LANG_ID.Value,Byte)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (CAT_ID.HasValue = true) Then
                command.Parameters(2).Value = CType(CAT_ID.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            ' Index 3 is this command's last parameter; an empty Return_Value sends NULL as its
            ' input half.
            If (Return_Value.HasValue = true) Then
                command.Parameters(3).Value = CType(Return_Value.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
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
            ' Example: if the procedure leaves @Return_Value NULL, Return_Value becomes an empty
            ' Nullable even when the caller passed 7.
            If ((command.Parameters(3).Value Is Nothing)  _
                        OrElse (command.Parameters(3).Value.GetType Is GetType(System.DBNull))) Then
                Return_Value = New System.Nullable(Of Integer)()
            Else
                Return_Value = New System.Nullable(Of Integer)(CType(command.Parameters(3).Value,Integer))
            End If
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Reads a product's customer group code from the slot 4 procedure into the ByRef
        ''' P_CustomerGroup and returns the scalar result as Object, using the same open, execute,
        ''' close and copy-back sequence as the other methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function _GetCustomerGroup(ByVal P_ID As System.Nullable(Of Integer), ByRef P_CustomerGroup As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(4),System.Data.SqlClient.SqlCommand)
            If (P_ID.HasValue = true) Then
                command.Parameters(1).Value = CType(P_ID.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (P_CustomerGroup Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(P_CustomerGroup,String)
            End If
            ' Commands in different slots own separate connections, so calls to two of these
            ' methods never share a connection.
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
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(System.DBNull))) Then
                P_CustomerGroup = Nothing
            Else
                P_CustomerGroup = CType(command.Parameters(2).Value,String)
            End If
            ' As in the other methods, a DBNull or missing scalar is returned as Nothing, so
            ' callers can test the result with Is Nothing without checking for DBNull.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
End Namespace
