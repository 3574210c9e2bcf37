''' <summary>
''' Base class of the back-office pages.
''' </summary>
Public Class _PageBaseClass
    Inherits System.Web.UI.Page
End Class
