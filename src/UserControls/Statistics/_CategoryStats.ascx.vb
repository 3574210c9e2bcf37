Partial Public Class UserControls_Statistics_CategoryStats
    Inherits System.Web.UI.UserControl

End Class
