<%@ Page Title="Alarma del salon" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="SalonC.aspx.vb" Inherits="WebApp.Example_Alarm" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblText" runat="server" /></h2>
    <asp:DropDownList ID="DrpEstados" runat="server" AutoPostBack="true">
        <asp:ListItem>Off</asp:ListItem>
        <asp:ListItem>On</asp:ListItem>
    </asp:DropDownList>
</asp:Content>
