<%@ Page Title="Pantalla 1" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Pan1.aspx.vb" Inherits="WebApp.Pan1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="PanelControls" runat="server">
        <uc:FunEspeLt ID="FunEspeLt" runat="server" Central="0" Index="0" />
        <uc:FunEspeLt ID="FunEspeLt1" runat="server" Central="0" Index="1" />
        <uc:FunEspeLt ID="FunEspeLt2" runat="server" Central="1" Index="0" />
        <uc:CircuitoLt ID="CircuitoLt1" runat="server" Central="0" Index="0" />
        <uc:CircuitoLt ID="CircuitoLt2" runat="server" Central="0" Index="1" />
        <uc:CircuitoLt ID="CircuitoLt3" runat="server" Central="0" Index="2" />
        <uc:CircuitoLt ID="CircuitoLt4" runat="server" Central="0" Index="3" />
        <uc:CircuitoLt ID="CircuitoLt5" runat="server" Central="0" Index="4" />
        <uc:CircuitoLt ID="CircuitoLt6" runat="server" Central="0" Index="5" />
        <uc:CircuitoLt ID="CircuitoLt7" runat="server" Central="0" Index="6" />
        <uc:CircuitoLt ID="CircuitoLt8" runat="server" Central="0" Index="7" />
        <uc:CircuitoLt ID="CircuitoLt9" runat="server" Central="0" Index="8" />
        <uc:CircuitoLt ID="CircuitoLt10" runat="server" Central="0" Index="9" />
        <uc:CircuitoLt ID="CircuitoLt11" runat="server" Central="0" Index="10" />
        <uc:CircuitoLt ID="CircuitoLt12" runat="server" Central="1" Index="0" />
        <uc:CircuitoLt ID="CircuitoLt13" runat="server" Central="1" Index="1" />
        <uc:CircuitoLt ID="CircuitoLt14" runat="server" Central="1" Index="2" />
        <uc:CircuitoLt ID="CircuitoLt15" runat="server" Central="1" Index="3" />
        <uc:SensorViewLt ID="SensorViewLt" runat="server" Central="0" Index="0" />
        <uc:SensorViewLt ID="SensorViewLt1" runat="server" Central="0" Index="1" />
        <uc:SensorViewLt ID="SensorViewLt2" runat="server" Central="0" Index="2" />
        <uc:SensorViewLt ID="SensorViewLt3" runat="server" Central="1" Index="0" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server">
        <ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate>
    </asp:UpdatePanel>
</asp:Content>
