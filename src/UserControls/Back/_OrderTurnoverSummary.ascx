<%@ Control Language="VB" Inherits="UserControls_Back_OrderTurnoverSummary" %>
<asp:GridView ID="gvwOrderTurnover" runat="server" AutoGenerateColumns="true" EmptyDataText="No data" />
