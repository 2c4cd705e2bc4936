<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="FunEspe.ascx.vb" Inherits="WebApp.FunEspe" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="CmdSelect" runat="server" />
<asp:Literal ID="LblNombre" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
