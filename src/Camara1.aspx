<%@ Page Title="Camara" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Camara1.aspx.vb" Inherits="WebApp.Camara1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p><asp:Image runat="server" ImageUrl="~/Img/camara.png" AlternateText="Camara 1" /></p>
    <asp:Button ID="CmdFull" runat="server" Text="Pantalla completa" PostBackUrl="~/Cam1_Full.aspx" />
</asp:Content>
