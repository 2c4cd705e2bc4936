<%@ Page Title="Informacion" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Informacion.aspx.vb" Inherits="WebApp.Informacion" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblTitle" runat="server" /></h2>
    <p><asp:Literal ID="LblText" runat="server" /></p>
</asp:Content>
