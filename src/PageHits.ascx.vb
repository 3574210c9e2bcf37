Partial Class UserControls_Back_PageHits
    Inherits System.Web.UI.UserControl

End Class
