<%@ Page Title="Valor" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Dtercios.aspx.vb" Inherits="WebApp.Dtercios" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:DropDownList ID="DrpValor" runat="server" />
    <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
    <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
</asp:Content>
