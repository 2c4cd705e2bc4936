<%@ Page Title="Cocina" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="KitchenC.aspx.vb" Inherits="WebApp._Default3" %>
<%@ Register Src="~/ListLink.ascx" TagPrefix="uc" TagName="ListLink" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="Link1" runat="server" Text="Pantalla 2" NavigateUrl="~/Control/Pan2.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link2" runat="server" Text="Pantalla 3" NavigateUrl="~/Control/Pan3.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link3" runat="server" Text="Pantalla 6" NavigateUrl="~/Control/Pan6.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Pantalla 8" NavigateUrl="~/Control/Pan8.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Pantalla 9" NavigateUrl="~/Control/Pan9.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Pantalla 10" NavigateUrl="~/Control/Pan10.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink4" runat="server" Text="Escenas" NavigateUrl="~/Example_Escena.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink5" runat="server" Text="Pantallas" NavigateUrl="~/Menu1.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
