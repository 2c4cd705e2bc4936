<%@ Page Title="Pantalla 7" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Pan7.aspx.vb" Inherits="WebApp.Pan7" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="PanelControls" runat="server">
        <uc:CircuitoLt ID="CircuitoLt1" runat="server" Central="0" Index="0" />
        <uc:CircuitoLt ID="CircuitoLt2" runat="server" Central="0" Index="1" />
        <uc:CircuitoLt ID="CircuitoLt3" runat="server" Central="0" Index="2" />
        <uc:CircuitoLt ID="CircuitoLt4" runat="server" Central="0" Index="3" />
        <uc:CircuitoLt ID="CircuitoLt5" runat="server" Central="0" Index="4" />
        <uc:CircuitoLt ID="CircuitoLt6" runat="server" Central="0" Index="5" />
        <uc:CircuitoLt ID="CircuitoLt8" runat="server" Central="0" Index="7" />
        <uc:CircuitoLt ID="CircuitoLt11" runat="server" Central="0" Index="10" />
        <uc:EscenaLt ID="EscenaLt" runat="server" Central="0" Index="0" />
        <uc:EscenaLt ID="EscenaLt1" runat="server" Central="0" Index="1" />
        <uc:EscenaLt ID="EscenaLt2" runat="server" Central="0" Index="2" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate>
    </asp:UpdatePanel>
</asp:Content>
