<%@ Page Title="Ejemplos" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu5.aspx.vb" Inherits="WebApp.Menu5" %>
<%@ Register Src="~/ListLink.ascx" TagPrefix="uc" TagName="ListLink" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="Link1" runat="server" Text="Escenas" NavigateUrl="~/Example_Escena.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link2" runat="server" Text="Direccion IP" NavigateUrl="~/Example_ip.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link3" runat="server" Text="Node-RED y Kodi" NavigateUrl="~/Simple.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Alarma del salon" NavigateUrl="~/SalonC.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Circuitos del salon" NavigateUrl="~/SalonC_Circuitos.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Climatizacion del salon" NavigateUrl="~/SalonC_Condicionados.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink4" runat="server" Text="Energia" NavigateUrl="~/Graficos/FrmEnergy3.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink5" runat="server" Text="Acerca de" NavigateUrl="~/About.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
