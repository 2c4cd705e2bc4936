<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="AirZoneLt.ascx.vb" Inherits="WebApp.AirZoneLt" %>
<div><asp:HyperLink ID="Link" runat="server">
<asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Image ID="Img" runat="server" ImageUrl="~/Img/off.png" /></ContentTemplate></asp:UpdatePanel>
<asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Label ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel>
</asp:HyperLink></div>
