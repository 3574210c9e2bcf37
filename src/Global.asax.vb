Namespace ASP

    ''' <summary>
    ''' The site's application class, as the pages' ApplicationInstance property names it.
    ''' </summary>
    Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class

End Namespace
