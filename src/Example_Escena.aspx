<%@ Page Title="Escenas" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Example_Escena.aspx.vb" Inherits="WebApp.Example_Escena" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Image ID="Img" runat="server" />
    <asp:DropDownList ID="DrpCircuitos" runat="server" AutoPostBack="true" />
    <asp:Button ID="CmdEjecutar" runat="server" Text="Ejecutar" />
</asp:Content>
