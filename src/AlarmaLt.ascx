<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="AlarmaLt.ascx.vb" Inherits="WebApp.AlarmaLt" %>
<div><asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
