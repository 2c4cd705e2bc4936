<%@ Page Title="AirZone General" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="General.aspx.vb" Inherits="WebApp.General" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p>Modo
        <asp:DropDownList ID="DrpModo" runat="server">
            <asp:ListItem Text="Stop" Value="0" />
            <asp:ListItem Text="Ventilación" Value="3" />
            <asp:ListItem Text="Calor" Value="5" />
            <asp:ListItem Text="Seco" Value="6" />
            <asp:ListItem Text="Frío" Value="9" />
        </asp:DropDownList>
    </p>
    <p>Velocidad
        <asp:DropDownList ID="DrpVelocidad" runat="server">
            <asp:ListItem Text="Automática" Value="0" />
            <asp:ListItem Text="Baja" Value="1" />
            <asp:ListItem Text="Media" Value="2" />
            <asp:ListItem Text="Alta" Value="3" />
        </asp:DropDownList>
    </p>
    <asp:Button ID="CmdGuardar" runat="server" Text="GUARDAR" />
</asp:Content>
