<%@ Page Title="Valor" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="DRgb.aspx.vb" Inherits="WebApp.DRgb" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:Button ID="Cmd1" runat="server" Text="1" />
    <asp:Button ID="Cmd2" runat="server" Text="2" />
    <asp:Button ID="Cmd3" runat="server" Text="3" />
    <asp:Button ID="Cmd4" runat="server" Text="4" />
    <asp:Button ID="Cmd5" runat="server" Text="5" />
    <asp:Button ID="Cmd6" runat="server" Text="6" />
    <asp:Button ID="Cmd7" runat="server" Text="7" />
    <asp:Button ID="Cmd8" runat="server" Text="8" />
    <asp:Button ID="Cmd9" runat="server" Text="9" />
    <asp:Button ID="Cmd10" runat="server" Text="10" />
    <asp:Button ID="Cmd11" runat="server" Text="11" />
    <asp:Button ID="Cmd12" runat="server" Text="12" />
    <asp:Button ID="Cmd13" runat="server" Text="13" />
    <asp:Button ID="Cmd14" runat="server" Text="14" />
    <asp:Button ID="Cmd15" runat="server" Text="15" />
    <asp:Button ID="Cmd16" runat="server" Text="16" />
    <asp:Button ID="Cmd17" runat="server" Text="17" />
    <asp:Button ID="Cmd18" runat="server" Text="18" />
    <asp:Button ID="Cmd19" runat="server" Text="19" />
    <asp:Button ID="Cmd20" runat="server" Text="20" />
    <asp:Button ID="Cmd21" runat="server" Text="21" />
    <asp:Button ID="Cmd22" runat="server" Text="22" />
    <asp:Button ID="Cmd23" runat="server" Text="23" />
    <asp:Button ID="Cmd24" runat="server" Text="24" />
    <asp:Button ID="Cmd25" runat="server" Text="25" />
    <asp:Button ID="Cmd26" runat="server" Text="26" />
    <asp:Button ID="Cmd27" runat="server" Text="27" />
    <asp:Button ID="Cmd28" runat="server" Text="28" />
    <asp:Button ID="Cmd29" runat="server" Text="29" />
    <asp:Button ID="Cmd30" runat="server" Text="30" />
    <asp:Button ID="CmdRamdom" runat="server" Text="Aleatorio" />
    <asp:Button ID="CmdOff" runat="server" Text="Apagar" />
    <asp:Button ID="CmdCancelar" runat="server" Text="Cancelar" />
</asp:Content>
