<%@ Page Title="Pantalla 4" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Pan4.aspx.vb" Inherits="WebApp.Pan4" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="PanelControls" runat="server">
        <uc:Condicionado ID="Condicionado" runat="server" Central="0" Index="0" />
        <uc:Condicionado ID="Condicionado1" runat="server" Central="0" Index="1" />
        <uc:Condicionado ID="Condicionado2" runat="server" Central="1" Index="0" />
        <uc:Condicionado ID="Condicionado3" runat="server" Central="0" Index="0" />
        <uc:Condicionado ID="Condicionado4" runat="server" Central="0" Index="1" />
        <uc:Consigna ID="Consigna" runat="server" Central="0" Index="0" />
        <uc:Consigna ID="Consigna1" runat="server" Central="1" Index="0" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate>
    </asp:UpdatePanel>
</asp:Content>
