<%@ Page Title="Nuevo usuario" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="NewUser.aspx.vb" Inherits="WebApp.NewUser" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p>Usuario <asp:TextBox ID="TxtName" runat="server" /></p>
    <p>Clave <asp:TextBox ID="TxtPass" runat="server" TextMode="Password" /></p>
    <p>Repetir clave <asp:TextBox ID="TxtPass2" runat="server" TextMode="Password" /></p>
    <p><asp:Label ID="LblError" runat="server" Visible="false" /></p>
    <asp:Button ID="CmdGuardar" runat="server" Text="GUARDAR" />
</asp:Content>
