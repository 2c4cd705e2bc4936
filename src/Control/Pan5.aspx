<%@ Page Title="Pantalla 5" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Pan5.aspx.vb" Inherits="WebApp.Pan5" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="PanelControls" runat="server">
        <uc:CircuitoLt ID="CircuitoLt1" runat="server" Central="0" Index="0" />
        <uc:ConsignaLt ID="ConsignaLt1" runat="server" Central="0" Index="0" />
        <uc:SensorViewLt ID="SensorViewLt" runat="server" Central="0" Index="0" />
        <uc:EscenaLt ID="EscenaLt" runat="server" Central="0" Index="0" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate>
    </asp:UpdatePanel>
</asp:Content>
