Option Strict On
Option Explicit On


Public Class MasterPages_Invoice
    Inherits System.Web.UI.MasterPage

    '''<summary>
    '''lnkFavIcon1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lnkFavIcon1 As Global.System.Web.UI.HtmlControls.HtmlLink

    '''<summary>
    '''lnkFavIcon2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lnkFavIcon2 As Global.System.Web.UI.HtmlControls.HtmlLink

    '''<summary>
    '''cntMain control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cntMain As Global.System.Web.UI.WebControls.ContentPlaceHolder

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Returns the strongly typed application instance.
    '''</summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(MyBase.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
End Class
