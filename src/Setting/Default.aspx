<%@ Page Title="Ajustes" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="ListLink" runat="server" Text="Escenas" NavigateUrl="~/Setting/Escenas.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Horarios" NavigateUrl="~/Setting/Menu-Horarios.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Credenciales" NavigateUrl="~/Setting/Edit_User.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Usuarios" NavigateUrl="~/Setting/Usuarios.aspx" ImageUrl="~/Img/menu.png" />
</asp:Content>
