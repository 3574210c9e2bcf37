<%@ Control Language="VB" Inherits="UserControls_Statistics_ProductStats" %>
<asp:GridView ID="gvwProductHits" runat="server" AutoGenerateColumns="true" EmptyDataText="No data" />
