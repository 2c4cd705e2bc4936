<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="ListLink.ascx.vb" Inherits="WebApp.ListLink" %>
<div><asp:HyperLink ID="Link" runat="server"><asp:Image ID="Image" runat="server" ImageUrl="~/Img/menu.png" /> <asp:Literal ID="LblNombre" runat="server" /></asp:HyperLink></div>
