<%@ Page Title="Salon" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu4.aspx.vb" Inherits="WebApp.Menu4" %>
<%@ Register Src="~/ListLink.ascx" TagPrefix="uc" TagName="ListLink" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="Link1" runat="server" Text="Alarma" NavigateUrl="~/SalonC.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link2" runat="server" Text="Circuitos" NavigateUrl="~/SalonC_Circuitos.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link3" runat="server" Text="Climatizacion" NavigateUrl="~/SalonC_Condicionados.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Escenas" NavigateUrl="~/Example_Escena.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Pantalla 5" NavigateUrl="~/Control/Pan5.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Pantalla 4" NavigateUrl="~/Control/Pan4.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink4" runat="server" Text="Pantalla 7" NavigateUrl="~/Control/Pan7.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink5" runat="server" Text="Pantallas" NavigateUrl="~/Menu1.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
