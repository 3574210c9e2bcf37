Partial Public Class kartrisVersionsData
    
    ''' <summary>
    ''' Each delegate fixes the handler signature for one kind of row change: the sender plus the
    ''' matching row-change event object.
    ''' </summary>
    Public Delegate Sub VersionsRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionsRowChangeEvent)
    
    Public Delegate Sub VersionOptionLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionOptionLinkRowChangeEvent)
    
    Public Delegate Sub VersionNameRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionNameRowChangeEvent)
End Class
