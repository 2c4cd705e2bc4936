<%@ Page Title="Pantallas 1 a 3" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu2.aspx.vb" Inherits="WebApp.Menu2" %>
<%@ Register Src="~/ListLink.ascx" TagPrefix="uc" TagName="ListLink" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="Link1" runat="server" Text="Pantalla 1" NavigateUrl="~/Control/Pan1.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link2" runat="server" Text="Pantalla 2" NavigateUrl="~/Control/Pan2.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="Link3" runat="server" Text="Pantalla 3" NavigateUrl="~/Control/Pan3.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
