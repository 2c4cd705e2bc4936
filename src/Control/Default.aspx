<%@ Page Title="Control" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <a href="Circuitos.aspx"><asp:Image ID="Image1" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Circuitos" /> Circuitos</a>
    <a href="Codicionados.aspx"><asp:Image ID="Image2" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Condicionados" /> Condicionados</a>
    <a href="Consignas.aspx"><asp:Image ID="Image4" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Consignas" /> Consignas</a>
    <a href="ViewSensors.aspx"><asp:Image ID="Image5" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Sensores" /> Sensores</a>
    <a href="Sensores.aspx"><asp:Image ID="Image6" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Alarmas" /> Alarmas</a>
    <a href="Escenas.aspx"><asp:Image ID="Image7" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Escenas" /> Escenas</a>
    <a href="Comandos.aspx"><asp:Image ID="Image8" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Comandos" /> Comandos</a>
    <a href="UserFuncion.aspx"><asp:Image ID="Image9" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Funciones" /> Funciones</a>
</asp:Content>
