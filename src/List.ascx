<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="List.ascx.vb" Inherits="WebApp.List" %>
<div><asp:ImageButton ID="Cmd" runat="server" ImageUrl="~/Img/menu.png" /> <asp:Literal ID="LblNombre" runat="server" /></div>
