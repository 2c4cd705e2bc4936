<%@ Page Title="Circuitos del salon" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="SalonC_Circuitos.aspx.vb" Inherits="WebApp.Example_Circuitos" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:DropDownList ID="DrpCircuitos" runat="server" AutoPostBack="true" />
    <asp:TextBox ID="TxtValor" runat="server" />
    <asp:Button ID="CmdGuardar" runat="server" Text="Guardar" />
</asp:Content>
