<%@ Page Title="Modo" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Edit-Modo.aspx.vb" Inherits="WebApp.Edit_Modo" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Modo</h2>
    <asp:DropDownList ID="DrpValor" runat="server">
        <asp:ListItem Text="Stop" />
        <asp:ListItem Text="Ventilación" />
        <asp:ListItem Text="Calor" />
        <asp:ListItem Text="Seco" />
        <asp:ListItem Text="Frío" />
    </asp:DropDownList>
    <p>
        <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    </p>
</asp:Content>
