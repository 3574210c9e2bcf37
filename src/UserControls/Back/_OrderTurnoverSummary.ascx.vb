Partial Public Class UserControls_Back_OrderTurnoverSummary
    Inherits System.Web.UI.UserControl

End Class
