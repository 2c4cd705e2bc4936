<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="CondicionadoLt.ascx.vb" Inherits="WebApp.CondicionadoLt" %>
<div><asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
