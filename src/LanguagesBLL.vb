''' <summary>
''' Business logic of the languages.
''' </summary>
Public Class LanguagesBLL

    ''' <summary>
    ''' The language ID of a culture such as "en-GB", from the languages table. Throws when no
    ''' language has that culture.
    ''' </summary>
    Public Shared Function GetLanguageIDByCulture_s(ByVal strCulture As String) As Integer
        Dim objID As Object = New kartrisLanguageDataTableAdapters.LanguagesTblAdptr()._GetIDByCulture(strCulture)
        If objID Is Nothing Then Throw New ArgumentException("No language has the culture " & strCulture)
        Return CInt(objID)
    End Function

End Class
