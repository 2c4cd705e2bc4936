<%@ Page Title="Pantallas" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu1.aspx.vb" Inherits="WebApp.Menu1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <a href="Menu2.aspx"><asp:Image ID="Image1" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Pantallas 1 a 3" /> Pantallas 1 a 3</a>
    <a href="Menu3.aspx"><asp:Image ID="Image2" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Pantallas 4 a 10" /> Pantallas 4 a 10</a>
    <a href="Menu4.aspx"><asp:Image ID="Image4" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Salon" /> Salon</a>
    <a href="Menu5.aspx"><asp:Image ID="Image5" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Ejemplos" /> Ejemplos</a>
    <a href="KitchenC.aspx"><asp:Image ID="Image6" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Cocina" /> Cocina</a>
    <a href="Graficos/FrmEnergy3.aspx"><asp:Image ID="Image7" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Energia" /> Energia</a>
    <a href="Simple.aspx"><asp:Image ID="Image8" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Node-RED y Kodi" /> Node-RED y Kodi</a>
    <a href="About.aspx"><asp:Image ID="Image9" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Acerca de" /> Acerca de</a>
</asp:Content>
