<%@ Page Language="VB" MasterPageFile="~/Invoice.Master" Inherits="Customer_Invoice" Title="Invoice" %>
<asp:Content ID="cntInvoice" ContentPlaceHolderID="cntMain" runat="server">
    <h1>Invoice <asp:Literal ID="litOrderID" runat="server" /></h1>
    <p>Date: <asp:Literal ID="litOrderDate" runat="server" /></p>
    <p>Billing address: <asp:Literal ID="litBillingAddress" runat="server" Mode="Encode" /></p>
    <asp:GridView ID="gvwInvoiceRows" runat="server" AutoGenerateColumns="false">
        <Columns>
            <asp:BoundField HeaderText="Code" DataField="IR_VersionCode" />
            <asp:BoundField HeaderText="Item" DataField="IR_VersionName" />
            <asp:BoundField HeaderText="Options" DataField="IR_OptionsText" />
            <asp:BoundField HeaderText="Quantity" DataField="IR_Quantity" />
            <asp:BoundField HeaderText="Price" DataField="IR_PricePerItem" DataFormatString="{0:0.00}" />
            <asp:BoundField HeaderText="Tax" DataField="IR_TaxPerItem" DataFormatString="{0:0.00}" />
            <asp:BoundField HeaderText="Total" DataField="IR_RowTotal" DataFormatString="{0:0.00}" />
        </Columns>
    </asp:GridView>
    <p>Shipping: <asp:Literal ID="litShipping" runat="server" /></p>
    <p>Total: <asp:Literal ID="litTotal" runat="server" /></p>
</asp:Content>
