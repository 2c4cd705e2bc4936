<%@ Page Title="Pantalla 8" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Pan8.aspx.vb" Inherits="WebApp.Pan8" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="PanelControls" runat="server">
        <uc:CircuitoLt ID="CircuitoLt1" runat="server" Central="0" Index="7" />
        <uc:ConsignaLt ID="ConsignaLt1" runat="server" Central="1" Index="0" />
        <uc:SensorViewLt ID="SensorViewLt" runat="server" Central="1" Index="0" />
        <uc:EscenaLt ID="EscenaLt" runat="server" Central="0" Index="2" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate>
    </asp:UpdatePanel>
</asp:Content>
