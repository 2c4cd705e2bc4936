<%@ Page Title="Avanzado" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Avanzado.aspx.vb" Inherits="WebApp.Avanzado" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Kodi</h2>
    <p><asp:Button ID="CmdPlayPause" runat="server" Text="Play / Pausa" /> <asp:Button ID="CmdStop" runat="server" Text="Stop" /></p>
    <p>Volumen <asp:Button ID="CmdVol100" runat="server" Text="100" /> <asp:Button ID="CmdVol50" runat="server" Text="50" /> <asp:Button ID="CmdVol0" runat="server" Text="0" /></p>
    <p>Volumen actual: <asp:Label ID="LblVolumen" runat="server" /></p>
</asp:Content>
