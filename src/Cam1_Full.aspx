<%@ Page Title="Camara" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Cam1_Full.aspx.vb" Inherits="WebApp.Cam1_Full" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Image runat="server" ImageUrl="~/Img/camara.png" AlternateText="Camara 1" />
</asp:Content>
