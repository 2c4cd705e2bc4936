<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Escena.ascx.vb" Inherits="WebApp.Escena" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="CmdSelect" runat="server" />
<asp:Literal ID="LblNombre" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
