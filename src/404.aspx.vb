' Defines a page class that requests session state and leaves its load handler empty.
Imports System.Web
Public Class NotFoundPage
    Inherits PageBaseClass
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
