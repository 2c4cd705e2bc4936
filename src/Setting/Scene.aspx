<%@ Page Title="Escena" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Scene.aspx.vb" Inherits="WebApp.Scene1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblTitle" runat="server" /></h2>
    <asp:Panel ID="Panel" runat="server">
        <uc:Circuito_Value ID="Circuito_Value1" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value2" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value3" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value4" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value5" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value6" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value7" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value8" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value9" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value10" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value11" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value12" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value13" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value14" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value15" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value16" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value17" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value18" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value19" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value20" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value21" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value22" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value23" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value24" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value25" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value26" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value27" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value28" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value29" runat="server" />
        <uc:Circuito_Value ID="Circuito_Value30" runat="server" />
    </asp:Panel>
    <asp:Button ID="CmdGuardar" runat="server" Text="Guardar" />
    <asp:Button ID="CmdCancelar" runat="server" Text="Cancelar" />
</asp:Content>
