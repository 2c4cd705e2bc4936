<%@ Page Title="Credenciales" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Edit_User.aspx.vb" Inherits="WebApp.Edit_User" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p>Usuario <asp:TextBox ID="TxtName" runat="server" /></p>
    <p>Clave <asp:TextBox ID="TxtPass" runat="server" /></p>
    <asp:Button ID="CmdGuardar" runat="server" Text="GUARDAR" />
</asp:Content>
