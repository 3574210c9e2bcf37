<%@ Page Language="VB" MasterPageFile="~/Admin.master" Inherits="Admin_CustomPages" Title="Custom pages" %>
<%@ Register TagPrefix="user" TagName="CustomPages" Src="~/UserControls/Back/_CustomPages.ascx" %>
<asp:Content ID="cntMain" ContentPlaceHolderID="phdMain" runat="server">
    <h1><asp:Literal ID="litPageTitlePages" runat="server" Text="Custom pages" /></h1>
    <user:CustomPages ID="_UC_CustomPages" runat="server" />
</asp:Content>
