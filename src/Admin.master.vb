''' <summary>
''' Master page of the back office.
''' </summary>
Public Class Admin
    Inherits System.Web.UI.MasterPage

    ''' <summary>
    ''' Tells the user that the data was saved.
    ''' </summary>
    Public Sub DataUpdated()
    End Sub

End Class
