<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="CircuitoLt.ascx.vb" Inherits="WebApp.CircuitoLt" %>
<div><asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel>
<asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Label ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
