<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="AirZone.ascx.vb" Inherits="WebApp.AirZone" %>
<div><asp:HyperLink ID="Link" runat="server">
<asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Image ID="Img" runat="server" ImageUrl="~/Img/off.png" /></ContentTemplate></asp:UpdatePanel>
<asp:Literal ID="LblNombre" runat="server" />
<asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel>
</asp:HyperLink></div>
