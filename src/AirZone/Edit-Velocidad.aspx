<%@ Page Title="Velocidad" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Edit-Velocidad.aspx.vb" Inherits="WebApp.Edit_Velocidad" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Velocidad</h2>
    <asp:DropDownList ID="DrpValor" runat="server">
        <asp:ListItem Text="Automática" />
        <asp:ListItem Text="Baja" />
        <asp:ListItem Text="Media" />
        <asp:ListItem Text="Alta" />
    </asp:DropDownList>
    <p>
        <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    </p>
</asp:Content>
