Partial Public Class UserControls_Statistics_ProductStats
    Inherits System.Web.UI.UserControl

End Class
