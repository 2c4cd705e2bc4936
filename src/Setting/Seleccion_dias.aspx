<%@ Page Title="Dias" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Seleccion_dias.aspx.vb" Inherits="WebApp.Seleccion_dias" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="LinkLink0" runat="server" Text="Lunes" NavigateUrl="~/Setting/Horarios.aspx?Dia=0" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Martes" NavigateUrl="~/Setting/Horarios.aspx?Dia=1" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink2" runat="server" Text="Miercoles" NavigateUrl="~/Setting/Horarios.aspx?Dia=2" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink3" runat="server" Text="Jueves" NavigateUrl="~/Setting/Horarios.aspx?Dia=3" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink4" runat="server" Text="Viernes" NavigateUrl="~/Setting/Horarios.aspx?Dia=4" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink5" runat="server" Text="Sabado" NavigateUrl="~/Setting/Horarios.aspx?Dia=5" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink6" runat="server" Text="Domingo" NavigateUrl="~/Setting/Horarios.aspx?Dia=6" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink7" runat="server" Text="Dia especial 1" NavigateUrl="~/Setting/Horarios.aspx?Dia=7" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink8" runat="server" Text="Dia especial 2" NavigateUrl="~/Setting/Horarios.aspx?Dia=8" ImageUrl="~/Img/menu.png" />
</asp:Content>
