''' <summary>
''' Hits per category, most opened first.
''' </summary>
Partial Public Class UserControls_Statistics_CategoryStats
    Inherits System.Web.UI.UserControl

    Protected WithEvents gvwCategoryHits As Global.System.Web.UI.WebControls.GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Queries and binds on every load, postbacks included; the order shown is whatever the
        ' procedure returns.
        StatisticsTable.Show(gvwCategoryHits, "spKartrisStatistics_GetCategoryHits")
    End Sub

End Class
