<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="CtrHorario.ascx.vb" Inherits="WebApp.CtrHorario" %>
<div><asp:Literal ID="LblHora" runat="server" /> <asp:ImageButton ID="Cmd" runat="server" ImageUrl="~/Img/menu.png" /> <asp:Literal ID="LblNombre" runat="server" /> <asp:Literal ID="LblValue" runat="server" /></div>
