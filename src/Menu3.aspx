<%@ Page Title="Pantallas 4 a 10" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu3.aspx.vb" Inherits="WebApp.Menu3" %>
<%@ Register Src="~/ListLink.ascx" TagPrefix="uc" TagName="ListLink" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="Link1" runat="server" Text="Pantalla 4" NavigateUrl="~/Control/Pan4.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link2" runat="server" Text="Pantalla 5" NavigateUrl="~/Control/Pan5.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link3" runat="server" Text="Pantalla 6" NavigateUrl="~/Control/Pan6.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Pantalla 7" NavigateUrl="~/Control/Pan7.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Pantalla 8" NavigateUrl="~/Control/Pan8.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Pantalla 9" NavigateUrl="~/Control/Pan9.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink4" runat="server" Text="Pantalla 10" NavigateUrl="~/Control/Pan10.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink5" runat="server" Text="Pantallas 1 a 3" NavigateUrl="~/Menu2.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
