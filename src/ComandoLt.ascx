<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="ComandoLt.ascx.vb" Inherits="WebApp.ComandoLt" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
