Partial Public Class UserControls_Statistics_TopSearches
    Inherits System.Web.UI.UserControl

End Class
