Partial Public Class UserControls_Back_CustomPages
    Inherits System.Web.UI.UserControl

End Class
