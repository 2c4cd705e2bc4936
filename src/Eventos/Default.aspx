<%@ Page Title="Eventos" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default7" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <a href="BuscarFecha.aspx">Buscar por fecha</a> <a href="BuscarPir.aspx">Eventos Pir</a> <a href="Filtro.aspx">Filtrar</a>
    <asp:Panel ID="PanSensors" runat="server">
        <asp:UpdatePanel ID="UpdatePanel1" runat="server">
            <ContentTemplate>
                <asp:Timer ID="Timer1" runat="server" Interval="10000" />
                <asp:Label ID="LblTxt" runat="server" />
            </ContentTemplate>
        </asp:UpdatePanel>
    </asp:Panel>
</asp:Content>
