<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Circuito.ascx.vb" Inherits="WebApp.Circuito" %>
<div><asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="Cmd" runat="server" /></ContentTemplate></asp:UpdatePanel>
<asp:Literal ID="LblNombre" runat="server" />
<asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
