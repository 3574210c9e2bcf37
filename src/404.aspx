<%@ Page Language="VB" Inherits="NotFoundPage" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title><asp:Literal ID="litTitle" runat="server" Text="<%$ Resources: PageTitle_404 %>" /></title>
</head>
<body>
    <form id="frmMain" runat="server">
        <h1><asp:Literal ID="litPageTitle404" runat="server" Text="<%$ Resources: PageTitle_404 %>" /></h1>
        <p><asp:Literal ID="litContentText404" runat="server" Text="<%$ Resources: ContentText_404 %>" /></p>
        <p><a href="<%= ResolveUrl("~/") %>"><asp:Literal ID="litContentTextReturnToHomepage" runat="server" Text="<%$ Resources: ContentText_ReturnToHomepage %>" /></a></p>
    </form>
</body>
</html>
