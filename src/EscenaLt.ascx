<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="EscenaLt.ascx.vb" Inherits="WebApp.EscenaLt" %>
<div><asp:UpdatePanel ID="Up" runat="server"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
