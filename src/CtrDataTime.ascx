<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="CtrDataTime.ascx.vb" Inherits="WebApp.CtrDataTime" %>
<div><asp:Image ID="Img" runat="server" /> <asp:Literal ID="Lbl" runat="server" /> <asp:ImageButton ID="Cmd" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Sincronizar" /> Sincronizar</div>
