<%@ Page Title="Horarios" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Menu-Horarios.aspx.vb" Inherits="WebApp.Menu_Horarios" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <uc:ListLink ID="LinkHorarios" runat="server" Text="Horarios" NavigateUrl="~/Setting/Seleccion_dias.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="LinkEscenas" runat="server" Text="Maniobras reloj" NavigateUrl="~/Setting/Maniobras-Reloj.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="LinkEnableHor" runat="server" Text="Habilitar horarios" NavigateUrl="~/Setting/EnableHorarios.aspx" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="LikDiasEspe" runat="server" Text="Dias especiales 1" NavigateUrl="~/Setting/Dia_Especial.aspx?Dia=1" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="LikDiasEspe2" runat="server" Text="Dias especiales 2" NavigateUrl="~/Setting/Dia_Especial.aspx?Dia=2" ImageUrl="~/Img/menu.png" />
    <uc:ListLink ID="ListLink1" runat="server" Text="Fecha y hora" NavigateUrl="~/Setting/Data_Time.aspx" ImageUrl="~/Img/menu.png" />
    <uc:List ID="LstDeleteHorario" runat="server" Text="Borrar todos los horarios" ImageUrl="~/Img/menu.png" />
    <uc:List ID="LstDeleteEspecial" runat="server" Text="Borrar todos los dias especiales" ImageUrl="~/Img/menu.png" />
</asp:Content>
