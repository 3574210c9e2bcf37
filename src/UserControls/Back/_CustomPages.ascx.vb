''' <summary>
''' Lists the custom pages; the page named by the query string's PAGE_ID can be edited and saved.
''' </summary>
Partial Public Class UserControls_Back_CustomPages
    Inherits System.Web.UI.UserControl

    Protected WithEvents gvwPages As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents pnlEdit As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents hidPageID As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents txtName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents txtTitle As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents txtMetaDescription As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents txtMetaKeywords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents txtText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents chkLive As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents btnSave As Global.System.Web.UI.WebControls.Button

    ''' <summary>Raised after a page was saved.</summary>
    Public Event PageSaved As EventHandler

    ''' <summary>
    ''' Read from the ConnectionString entry of the configuration on each access.
    ''' </summary>
    Private Shared ReadOnly Property ConnectionString As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load runs before the button's Click handler, so refilling the boxes on a postback would
        ' replace the user's edits before btnSave_Click reads them.
        If IsPostBack Then Return
        ' The returned table is searched below, so the edit form needs no second query.
        Dim tblPages = ShowPages()
        Dim numPageID As Short
        ' A missing, non-numeric or out-of-range value such as 40000 fails the Short parse and
        ' leaves the edit panel hidden; so does an ID that matches no page.
        If Short.TryParse(Request.QueryString("PAGE_ID"), numPageID) Then
            Dim drwPage = tblPages.FirstOrDefault(Function(r) r.PAGE_ID = numPageID)
            If drwPage IsNot Nothing Then
                ' The ID goes into the hidden field because the save happens on a postback, where
                ' this branch is skipped.
                hidPageID.Value = numPageID.ToString()
                txtName.Text = drwPage("PAGE_Name").ToString()
                txtTitle.Text = drwPage("PAGE_Title").ToString()
                txtMetaDescription.Text = drwPage("PAGE_MetaDescription").ToString()
                txtMetaKeywords.Text = drwPage("PAGE_MetaKeywords").ToString()
                txtText.Text = drwPage("PAGE_Text").ToString()
                ' A NULL PAGE_Live shows as unchecked; the null test comes first so the typed
                ' property is read only when there is a value.
                chkLive.Checked = Not drwPage.IsNull("PAGE_Live") AndAlso drwPage.PAGE_Live
                pnlEdit.Visible = True
            End If
        End If
    End Sub

    Private Function ShowPages() As kartrisPagesData.PagesDataTable
        Dim tblPages As New kartrisPagesData.PagesDataTable
        ' Fill opens and closes the connection itself; Using disposes the adapter afterwards.
        Using da As New System.Data.SqlClient.SqlDataAdapter("spKartrisPages_Get", ConnectionString)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.Fill(tblPages)
        End Using
        gvwPages.DataSource = tblPages
        gvwPages.DataBind()
        Return tblPages
    End Function

    Protected Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Using cn As New System.Data.SqlClient.SqlConnection(ConnectionString), cmd As New System.Data.SqlClient.SqlCommand("spKartrisPages_Update", cn)
            cmd.CommandType = CommandType.StoredProcedure
            ' Expects the ID that Page_Load stored in hidPageID, in a form that converts to Short.
            cmd.Parameters.AddWithValue("@PAGE_ID", CShort(hidPageID.Value))
            cmd.Parameters.AddWithValue("@PAGE_Name", txtName.Text)
            cmd.Parameters.AddWithValue("@PAGE_Title", txtTitle.Text)
            cmd.Parameters.AddWithValue("@PAGE_MetaDescription", txtMetaDescription.Text)
            cmd.Parameters.AddWithValue("@PAGE_MetaKeywords", txtMetaKeywords.Text)
            cmd.Parameters.AddWithValue("@PAGE_Text", txtText.Text)
            cmd.Parameters.AddWithValue("@PAGE_Live", chkLive.Checked)
            ' Sends the web server's local time.
            cmd.Parameters.AddWithValue("@NowOffset", Date.Now)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' Rebinding shows the saved values in this response; if the update throws, neither the
        ' rebinding nor the event takes place.
        ShowPages()
        RaiseEvent PageSaved(Me, EventArgs.Empty)
    End Sub

End Class
