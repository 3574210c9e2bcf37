''' <summary>
''' Paid orders and their turnover per month.
''' </summary>
Partial Public Class UserControls_Back_OrderTurnoverSummary
    Inherits System.Web.UI.UserControl

    Protected WithEvents gvwOrderTurnover As Global.System.Web.UI.WebControls.GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        StatisticsTable.Show(gvwOrderTurnover, "spKartrisStatistics_GetOrderTurnover")
    End Sub

End Class
