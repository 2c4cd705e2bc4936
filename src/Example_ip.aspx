<%@ Page Title="Direccion IP" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Example_ip.aspx.vb" Inherits="WebApp.Example_Ip" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p><asp:Literal ID="LblTexto" runat="server" /></p>
</asp:Content>
