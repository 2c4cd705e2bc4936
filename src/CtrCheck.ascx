<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="CtrCheck.ascx.vb" Inherits="WebApp.CrtCheck" %>
<div><asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional" RenderMode="Inline"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" ImageUrl="~/Img/checkoff.png" /></ContentTemplate></asp:UpdatePanel> <asp:Literal ID="LblNombre" runat="server" /></div>
