<%@ Page Title="Valor" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="DNumeric.aspx.vb" Inherits="WebApp.DNumeric" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:TextBox ID="TxtValor" runat="server" />
    <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
</asp:Content>
