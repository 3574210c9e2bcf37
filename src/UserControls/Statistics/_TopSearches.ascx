<%@ Control Language="VB" Inherits="UserControls_Statistics_TopSearches" %>
<asp:GridView ID="gvwTopSearches" runat="server" AutoGenerateColumns="true" EmptyDataText="No data" />
