''' <summary>
''' Base class of the shop's front pages.
''' </summary>
Public Class PageBaseClass
    Inherits System.Web.UI.Page
End Class
