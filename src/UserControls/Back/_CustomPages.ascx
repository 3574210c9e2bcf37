<%@ Control Language="VB" Inherits="UserControls_Back_CustomPages" %>
<asp:GridView ID="gvwPages" runat="server" AutoGenerateColumns="false" EmptyDataText="No custom pages">
    <Columns>
        <asp:HyperLinkField HeaderText="Name" DataTextField="PAGE_Name" DataNavigateUrlFields="PAGE_ID" DataNavigateUrlFormatString="~/Admin_CustomPages.aspx?PAGE_ID={0}" />
        <asp:BoundField HeaderText="Title" DataField="PAGE_Title" />
        <asp:CheckBoxField HeaderText="Live" DataField="PAGE_Live" />
        <asp:BoundField HeaderText="Last updated" DataField="PAGE_LastUpdated" />
    </Columns>
</asp:GridView>
<asp:Panel ID="pnlEdit" runat="server" Visible="false">
    <asp:HiddenField ID="hidPageID" runat="server" />
    <p>Name <asp:TextBox ID="txtName" runat="server" MaxLength="50" /></p>
    <p>Title <asp:TextBox ID="txtTitle" runat="server" /></p>
    <p>Meta description <asp:TextBox ID="txtMetaDescription" runat="server" /></p>
    <p>Meta keywords <asp:TextBox ID="txtMetaKeywords" runat="server" /></p>
    <p>Text <asp:TextBox ID="txtText" runat="server" TextMode="MultiLine" /></p>
    <p><asp:CheckBox ID="chkLive" runat="server" Text="Live" /></p>
    <asp:Button ID="btnSave" runat="server" Text="Save" />
</asp:Panel>
