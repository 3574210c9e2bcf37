''' <summary>
''' An order's invoice (query string O_ID = order, U_ID = customer), in the invoice master page.
''' </summary>
Public Class Customer_Invoice
    Inherits PageBaseClass

    Protected WithEvents litOrderID As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents litOrderDate As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents litBillingAddress As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents gvwInvoiceRows As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents litShipping As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents litTotal As Global.System.Web.UI.WebControls.Literal

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CInt throws for a missing or non-numeric ID, so such a request fails before any query
        ' runs.
        Dim numOrderID = CInt(Request.QueryString("O_ID")), numCustomerID = CInt(Request.QueryString("U_ID"))
        Dim adpCustomers As New kartrisBasketDataTableAdapters.CustomersTblAdptr
        ' With 1 the call returns the header values read below; with 0 it returns the rows bound
        ' to the grid.
        Dim tblOrder = adpCustomers.GetInvoice(numOrderID, numCustomerID, 1)
        ' An empty result ends the request as an HTTP 404 before any control has been filled.
        If tblOrder.Rows.Count = 0 Then Throw New System.Web.HttpException(404, "No such invoice")
        Dim drwOrder As DataRow = tblOrder.Rows(0)
        litOrderID.Text = drwOrder("O_ID").ToString()
        litOrderDate.Text = CDate(drwOrder("O_Date")).ToString("d")
        litBillingAddress.Text = drwOrder("O_BillingAddress").ToString()
        ' The 0.00 pattern rounds to two decimals in the current culture, e.g. 12.5 shows as 12.50
        ' and 3.456 as 3.46.
        litShipping.Text = CDec(drwOrder("O_ShippingPrice")).ToString("0.00")
        litTotal.Text = CDec(drwOrder("O_TotalPrice")).ToString("0.00")
        gvwInvoiceRows.DataSource = adpCustomers.GetInvoice(numOrderID, numCustomerID, 0).DefaultView
        gvwInvoiceRows.DataBind()
    End Sub

End Class
