<%@ Page Title="Filtrar eventos" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Filtro.aspx.vb" Inherits="WebApp.Filtro" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    Fecha: <asp:TextBox ID="TxtDate" runat="server" />
    Texto: <asp:TextBox ID="TxtFiltro" runat="server" />
    <asp:Button ID="CmdBuscar" runat="server" Text="Buscar" />
    <asp:Panel ID="PanSensors" runat="server"><asp:Label ID="LblTxt" runat="server" /></asp:Panel>
</asp:Content>
