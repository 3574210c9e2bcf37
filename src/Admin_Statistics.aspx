<%@ Page Language="VB" MasterPageFile="~/Admin.master" Inherits="_PageBaseClass" Title="Statistics" %>
<%@ Register TagPrefix="user" TagName="PageHits" Src="~/PageHits.ascx" %>
<asp:Content ID="cntMain" ContentPlaceHolderID="phdMain" runat="server">
    <h1>Statistics</h1>
    <user:PageHits ID="_UC_PageHits" runat="server" />
</asp:Content>
