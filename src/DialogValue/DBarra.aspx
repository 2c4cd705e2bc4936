<%@ Page Title="Valor" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="DBarra.aspx.vb" Inherits="WebApp.DBarra" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:ImageButton ID="CmdUp" runat="server" ImageUrl="~/Img/up.png" AlternateText="Subir" />
    <asp:ImageButton ID="CmdDown" runat="server" ImageUrl="~/Img/down.png" AlternateText="Bajar" />
    <asp:TextBox ID="TxtValue" runat="server" />
    <ajaxToolkit:SliderExtender ID="TxtValue_SliderExtender" runat="server" TargetControlID="TxtValue" Minimum="0" Maximum="100" />
    <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
</asp:Content>
