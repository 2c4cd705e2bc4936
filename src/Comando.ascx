<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Comando.ascx.vb" Inherits="WebApp.Comando" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="CmdSelect" runat="server" />
<asp:Literal ID="LblNombre" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
