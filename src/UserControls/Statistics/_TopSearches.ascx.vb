''' <summary>
''' The most searched keywords.
''' </summary>
Partial Public Class UserControls_Statistics_TopSearches
    Inherits System.Web.UI.UserControl

    Protected WithEvents gvwTopSearches As Global.System.Web.UI.WebControls.GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' @TopN is sent as the integer 10, the procedure's only argument here; the grid is rebound
        ' on every load.
        StatisticsTable.Show(gvwTopSearches, "spKartrisStatistics_GetTopSearches", New System.Data.SqlClient.SqlParameter("@TopN", 10))
    End Sub

End Class
