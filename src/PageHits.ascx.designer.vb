Option Strict On
Option Explicit On


Partial Public Class UserControls_Back_PageHits

    '''<summary>
    '''litContentTextCategoryStatistics control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litContentTextCategoryStatistics As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''_UC_CategoryStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents _UC_CategoryStats As Global.UserControls_Statistics_CategoryStats

    '''<summary>
    '''tabCategoryStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabCategoryStats As Global.AjaxControlToolkit.TabPanel

    '''<summary>
    '''litContentTextProductStatistics control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litContentTextProductStatistics As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''_UC_ProductStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents _UC_ProductStats As Global.UserControls_Statistics_ProductStats

    '''<summary>
    '''tabProductStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabProductStats As Global.AjaxControlToolkit.TabPanel

    '''<summary>
    '''litOrdersHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litOrdersHeader As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''litContentTextOrders control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litContentTextOrders As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''_UC_OrderTurnover control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents _UC_OrderTurnover As Global.UserControls_Back_OrderTurnoverSummary

    '''<summary>
    '''tblOrderStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tblOrderStats As Global.AjaxControlToolkit.TabPanel

    '''<summary>
    '''litTopSearchTermsHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litTopSearchTermsHeader As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''litTopSearchTerms control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litTopSearchTerms As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''_UC_TopSearches control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents _UC_TopSearches As Global.UserControls_Statistics_TopSearches

    '''<summary>
    '''tabSearchStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabSearchStats As Global.AjaxControlToolkit.TabPanel

    '''<summary>
    '''tabContainerStats control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabContainerStats As Global.AjaxControlToolkit.TabContainer

    '''<summary>
    '''updMain control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents updMain As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''Property to expose Global class for page
    '''</summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(MyBase.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
End Class
