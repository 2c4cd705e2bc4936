<%@ Page Title="Acerca de" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="About.aspx.vb" Inherits="WebApp.About" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Acerca de</h2>
    <p>Control web de la instalacion domotica: circuitos, climatizacion, consignas, sensores, alarmas, escenas, horarios y eventos de cada central.</p>
</asp:Content>
