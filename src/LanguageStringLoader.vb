Imports System.Web
Imports System.Collections.Specialized
Imports System.Data.SqlClient

'-----------------------------------------------------------------
'Module used for language dictionaries
'-----------------------------------------------------------------
Friend NotInheritable Class LanguageStringLoader

    ''' <summary>
    ''' Only shared members are used, so no instances are created.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Fetches language ID (integer) by culture ("en-GB")
    ''' </summary>
    ''' <param name="strCulture"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetLanguageIDByCulture(ByVal strCulture As String) As Integer
        GetLanguageIDByCulture = LanguagesBLL.GetLanguageIDByCulture_s(strCulture)
    End Function

    ''' <summary>
    ''' Main function to read strings from language tables
    ''' </summary>
    ''' <param name="VirtualName">Virtual name of static page</param>
    ''' <param name="ClassName">Class name for user control</param>
    ''' <param name="Language">Culture string ("en-GB")</param>
    ''' <param name="SwitchingLanguage">Only true when site language is switched</param>
    ''' <returns>Dictionary with language strings for requested page or control</returns>
    ''' <remarks></remarks>
    Public Shared Function LoadLanguageStrings( _
    ByVal VirtualName As String, ByVal ClassName As String, ByVal Language As String, ByVal SwitchingLanguage As Boolean, _
    ByVal serviceProvider As System.IServiceProvider) As System.Collections.IDictionary

        Dim _adpRes As New kartrisLanguageDataTableAdapters.LanguageStringsTblAdptr
        Dim _dtbRes As New kartrisLanguageData.LanguageStringsDataTable
        Dim lngLanguage_ID As Short

        '' First need to convert language from string (en-GB, etc.) to ID 
        '' using the database
        If Not String.IsNullOrEmpty(Language) Then
            ' Any lookup failure falls back to language 1, including an ID too large for the
            ' Short.
            Try
                lngLanguage_ID = GetLanguageIDByCulture(Language)
            Catch exAny As Exception
                'Failed to translate Language string to Language ID.
                lngLanguage_ID = 1
            End Try
        Else
            lngLanguage_ID = 1
        End If

        ' The virtual path wins when both are given. A class name is only used when the path is
        ' empty.
        If Not String.IsNullOrEmpty(VirtualName) Then
            _adpRes.FillByVirtualPath(_dtbRes, lngLanguage_ID, VirtualName)
        Else
            If Not String.IsNullOrEmpty(ClassName) Then
                _adpRes.FillByClassName(_dtbRes, lngLanguage_ID, ClassName)
            Else
                Throw New Exception("VirtualPath and Class are null")
            End If
        End If

        '' Now iterate results strings and populate dictionary
        Dim oLDicts As New Collections.Specialized.ListDictionary
        Try
            Dim _drwRes As DataRow
            ' Add throws on a duplicate PP_Name, so the query results must have unique names.
            For Each _drwRes In _dtbRes.Rows

                ' A database null also counts as missing, since DBNull converts to an empty
                ' string.
                If _drwRes("PP_Translation").ToString = String.Empty OrElse _drwRes("PP_Translation").ToString Is Nothing Then
                    Dim strProp As String = _drwRes("PP_Name").ToString
                    ' The placeholder is the name after its first underscore, e.g.
                    ' "ContentText_Title" gives "[*Title*]". A name without an underscore is used
                    ' whole, because IndexOf returns -1.
                    oLDicts.Add(_drwRes("PP_Name").ToString, _
                    "[*" & Right(strProp, strProp.Length - strProp.IndexOf("_") - 1) & "*]")
                Else
                    oLDicts.Add(_drwRes("PP_Name").ToString, _drwRes("PP_Translation").ToString)
                End If

            Next
        Catch exAny As Exception
            Throw New Exception(exAny.Message, exAny)
        Finally

        End Try

        Return oLDicts

    End Function

    ''' <summary>
    ''' Function to save changed string in database
    ''' </summary>
    ''' <param name="PropertyValue">New string value to be saved</param>
    ''' <param name="PropertyName">Name of string property to be changed</param>
    ''' <param name="Language_ID">Language ID</param>
    ''' <param name="ClassName">Name of page or control containing the text</param>
    ''' <remarks></remarks>
    Public Shared Sub FlushLanguageStrings(ByVal PropertyValue As String, ByVal PropertyName As String, ByVal Language_ID As String, _
                                           ByVal ClassName As String)
        Using cn As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString), _
              cmd As New SqlCommand("UPDATE tblKartrisLanguageStrings SET LS_Value = @Value WHERE LS_Name = @Name AND LS_LangID = @LangID" & _
                                    " AND (LS_ClassName = @ClassName OR LS_VirtualPath = @ClassName)", cn)
            cmd.Parameters.AddWithValue("@Value", PropertyValue)
            cmd.Parameters.AddWithValue("@Name", PropertyName)
            cmd.Parameters.AddWithValue("@LangID", CInt(Language_ID))
            cmd.Parameters.AddWithValue("@ClassName", ClassName)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
