'-----------------------------------------------------------------
'Stands in for the resolver of the strings that the code hides
'(connection-string names, procedure names and the like). Those
'strings stay hidden: Lookup gives Nothing, so whatever needs one
'fails at run time (see README).
'-----------------------------------------------------------------
Friend NotInheritable Class StringResolver

    Private Sub New()
    End Sub

    Public Shared Function Lookup(ByVal id As Integer) As String
        Return Nothing
    End Function

End Class
