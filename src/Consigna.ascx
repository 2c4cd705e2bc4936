<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Consigna.ascx.vb" Inherits="WebApp.Consigna" %>
<div><asp:ImageButton ID="Cmd" runat="server" />
<asp:Literal ID="LblNombre" runat="server" />
<asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
