''' <summary>
''' Master page of the back office.
''' </summary>
Public Class Admin
    Inherits System.Web.UI.MasterPage

    Protected WithEvents phdUpdated As Global.System.Web.UI.WebControls.PlaceHolder

    ''' <summary>
    ''' Tells the user that the data was saved.
    ''' </summary>
    Public Sub DataUpdated()
        phdUpdated.Visible = True
    End Sub

End Class
