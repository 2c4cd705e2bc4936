<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="ConsignaLt.ascx.vb" Inherits="WebApp.ConsignaLt" %>
<div><asp:ImageButton ID="Cmd" runat="server" />
<asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Label ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
