<%@ Control Language="VB" Inherits="UserControls_Statistics_CategoryStats" %>
<asp:GridView ID="gvwCategoryHits" runat="server" AutoGenerateColumns="true" EmptyDataText="No data" />
