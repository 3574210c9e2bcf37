''' <summary>
''' Hits per product, most opened first.
''' </summary>
Partial Public Class UserControls_Statistics_ProductStats
    Inherits System.Web.UI.UserControl

    Protected WithEvents gvwProductHits As Global.System.Web.UI.WebControls.GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs the procedure without parameters on each load, postbacks included, so the grid is
        ' freshly queried every time.
        StatisticsTable.Show(gvwProductHits, "spKartrisStatistics_GetProductHits")
    End Sub

End Class
