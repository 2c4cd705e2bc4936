<%@ Page Title="Sleep" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Edit-Sleep.aspx.vb" Inherits="WebApp.Edit_Sleep" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Sleep</h2>
    <asp:DropDownList ID="DrpValor" runat="server">
        <asp:ListItem Text="Off" />
        <asp:ListItem Text="30" />
        <asp:ListItem Text="60" />
        <asp:ListItem Text="90" />
    </asp:DropDownList>
    <p>
        <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    </p>
</asp:Content>
