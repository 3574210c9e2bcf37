<%@ Control Language="VB" Inherits="UserControls_Back_PageHits" %>
<%@ Register TagPrefix="user" TagName="CategoryStats" Src="~/UserControls/Statistics/_CategoryStats.ascx" %>
<%@ Register TagPrefix="user" TagName="ProductStats" Src="~/UserControls/Statistics/_ProductStats.ascx" %>
<%@ Register TagPrefix="user" TagName="OrderTurnover" Src="~/UserControls/Back/_OrderTurnoverSummary.ascx" %>
<%@ Register TagPrefix="user" TagName="TopSearches" Src="~/UserControls/Statistics/_TopSearches.ascx" %>
<asp:UpdatePanel ID="updMain" runat="server">
    <ContentTemplate>
        <ajaxToolkit:TabContainer ID="tabContainerStats" runat="server" ActiveTabIndex="0">
            <ajaxToolkit:TabPanel ID="tabCategoryStats" runat="server">
                <HeaderTemplate><asp:Literal ID="litContentTextCategoryStatistics" runat="server" Text="Category statistics" /></HeaderTemplate>
                <ContentTemplate><user:CategoryStats ID="_UC_CategoryStats" runat="server" /></ContentTemplate>
            </ajaxToolkit:TabPanel>
            <ajaxToolkit:TabPanel ID="tabProductStats" runat="server">
                <HeaderTemplate><asp:Literal ID="litContentTextProductStatistics" runat="server" Text="Product statistics" /></HeaderTemplate>
                <ContentTemplate><user:ProductStats ID="_UC_ProductStats" runat="server" /></ContentTemplate>
            </ajaxToolkit:TabPanel>
            <ajaxToolkit:TabPanel ID="tblOrderStats" runat="server">
                <HeaderTemplate><asp:Literal ID="litOrdersHeader" runat="server" Text="Orders" /></HeaderTemplate>
                <ContentTemplate>
                    <h2><asp:Literal ID="litContentTextOrders" runat="server" Text="Order turnover" /></h2>
                    <user:OrderTurnover ID="_UC_OrderTurnover" runat="server" />
                </ContentTemplate>
            </ajaxToolkit:TabPanel>
            <ajaxToolkit:TabPanel ID="tabSearchStats" runat="server">
                <HeaderTemplate><asp:Literal ID="litTopSearchTermsHeader" runat="server" Text="Searches" /></HeaderTemplate>
                <ContentTemplate>
                    <h2><asp:Literal ID="litTopSearchTerms" runat="server" Text="Top search terms" /></h2>
                    <user:TopSearches ID="_UC_TopSearches" runat="server" />
                </ContentTemplate>
            </ajaxToolkit:TabPanel>
        </ajaxToolkit:TabContainer>
    </ContentTemplate>
</asp:UpdatePanel>
