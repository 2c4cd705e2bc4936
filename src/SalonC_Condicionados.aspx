<%@ Page Title="Climatizacion del salon" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="SalonC_Condicionados.aspx.vb" Inherits="WebApp.Example_condicionado" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:DropDownList ID="DrpCircuitos" runat="server" AutoPostBack="true" />
    <asp:DropDownList ID="DrpValor" runat="server">
        <asp:ListItem>Off</asp:ListItem>
        <asp:ListItem>On</asp:ListItem>
    </asp:DropDownList>
    <asp:Button ID="CmdGuardar" runat="server" Text="Guardar" />
</asp:Content>
