<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="GraficoSelect.ascx.vb" Inherits="WebApp.GraficoSelect" %>
<div><asp:Literal ID="LblNombre" runat="server" />
    <asp:DropDownList ID="DrpGrafico" runat="server">
        <asp:ListItem>Spline</asp:ListItem>
        <asp:ListItem>FastLine</asp:ListItem>
        <asp:ListItem>Column</asp:ListItem>
        <asp:ListItem>BoxPlot</asp:ListItem>
        <asp:ListItem>Bubble</asp:ListItem>
        <asp:ListItem>Candlestick</asp:ListItem>
        <asp:ListItem>Stock</asp:ListItem>
        <asp:ListItem>StackedArea</asp:ListItem>
        <asp:ListItem>StackedArea100</asp:ListItem>
        <asp:ListItem>StepLine</asp:ListItem>
    </asp:DropDownList>
</div>
