<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Condicionado.ascx.vb" Inherits="WebApp.Condicionado" %>
<div><asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel>
<asp:Literal ID="LblNombre" runat="server" /></div>
