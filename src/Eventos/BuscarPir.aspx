<%@ Page Title="Eventos Pir" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="BuscarPir.aspx.vb" Inherits="WebApp.BuscarPir" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    Fecha: <asp:TextBox ID="TxtDate" runat="server" />
    <asp:Button ID="CmdBuscar" runat="server" Text="Buscar" />
    <asp:Panel ID="PanSensors" runat="server"><asp:Label ID="LblTxt" runat="server" /></asp:Panel>
</asp:Content>
