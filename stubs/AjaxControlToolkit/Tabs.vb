' Stand-in for the AjaxControlToolkit package (not served here): TabContainer and TabPanel as
' the back-office statistics control declares them. Plain HTML: a list of the panels' headers,
' then one div per panel; no script. Controls in a panel's templates stay page fields.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace AjaxControlToolkit

    <ParseChildren(False), PersistChildren(True)>
    Public Class TabContainer
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property ActiveTabIndex As Integer

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim t = Controls.OfType(Of TabPanel)().ToList()
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To t.Count - 1
                If Not t(i).Visible Then Continue For
                If i = ActiveTabIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "active")
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                If t(i).HeaderTemplate IsNot Nothing Then t(i).Header.RenderControl(writer) Else writer.WriteEncodedText(t(i).HeaderText)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            ' This stub renders every panel and hides none. In AjaxControlToolkit, only the panel
            ' at ActiveTabIndex is shown, and the others are rendered hidden.
            For Each p In t
                p.RenderControl(writer)
            Next
        End Sub
    End Class

    <ParseChildren(True), PersistChildren(False)>
    Public Class TabPanel
        Inherits WebControl

        Friend ReadOnly Header As New PlaceHolder()

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property HeaderText As String

        <TemplateInstance(TemplateInstance.Single), PersistenceMode(PersistenceMode.InnerProperty)>
        Public Property HeaderTemplate As ITemplate

        <TemplateInstance(TemplateInstance.Single), PersistenceMode(PersistenceMode.InnerProperty)>
        Public Property ContentTemplate As ITemplate

        Protected Overrides Sub OnInit(e As EventArgs)
            Controls.Add(Header)
            If HeaderTemplate IsNot Nothing Then HeaderTemplate.InstantiateIn(Header)
            If ContentTemplate IsNot Nothing Then ContentTemplate.InstantiateIn(Me)
            MyBase.OnInit(e)
        End Sub

        Protected Overrides Sub RenderChildren(writer As HtmlTextWriter)
            For Each c As Control In Controls
                If c IsNot Header Then c.RenderControl(writer)
            Next
        End Sub
    End Class

End Namespace
