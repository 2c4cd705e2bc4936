<%@ Page Title="Barra" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Barra.aspx.vb" Inherits="WebApp.Barra" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <asp:TextBox ID="TxtValorVisto" runat="server" />
    <asp:TextBox ID="TxtValue" runat="server" />
    <ajaxToolkit:SliderExtender ID="TxtValue_SliderExtender" runat="server" TargetControlID="TxtValue" BoundControlID="TxtValorVisto" Minimum="0" Maximum="100" Orientation="Vertical" />
    <p>
        <asp:ImageButton ID="CmdUp" runat="server" ImageUrl="~/Img/up.png" AlternateText="Subir" />
        <asp:ImageButton ID="CmdDown" runat="server" ImageUrl="~/Img/down.png" AlternateText="Bajar" />
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
        <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
    </p>
</asp:Content>
