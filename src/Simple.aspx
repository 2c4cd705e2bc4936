<%@ Page Title="Node-RED y Kodi" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Simple.aspx.vb" Inherits="WebApp.Simple" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:HyperLink ID="HyperLink1" runat="server" Text="Node-RED" />
    <asp:Literal ID="Literal1" runat="server" />
</asp:Content>
