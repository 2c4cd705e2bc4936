<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="FunEspeLt.ascx.vb" Inherits="WebApp.FunEspeLt" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
