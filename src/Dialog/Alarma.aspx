<%@ Page Title="Alarma" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Alarma.aspx.vb" Inherits="WebApp.Alarma" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:DropDownList ID="DrpValor" runat="server">
        <asp:ListItem Value="0" Text="--" />
        <asp:ListItem Value="1" Text="DESACTIVADA" />
        <asp:ListItem Value="2" Text="ACTIVADA" />
    </asp:DropDownList>
    <p>
        <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    </p>
</asp:Content>
