''' <summary>
''' Admin page hosting the custom pages control; when that control raises PageSaved, the handler
''' asks the Admin master page to report the update.
''' </summary>
Public Class Admin_CustomPages
    Inherits _PageBaseClass

    Protected WithEvents litPageTitlePages As Global.System.Web.UI.WebControls.Literal

    Protected WithEvents _UC_CustomPages As Global.UserControls_Back_CustomPages

#Region "Properties"

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

#Region "Methods"

    Protected Sub ShowMasterUpdateMessage() Handles _UC_CustomPages.PageSaved
        ' CType throws if the master page is not an Admin.
        CType(Me.Master, Admin).DataUpdated()
    End Sub

#End Region

End Class
