<%@ Page Title="AirZone" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default6" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <a href="General.aspx">
        <asp:UpdatePanel ID="UpEstado" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Image ID="ImgEstado" runat="server" ImageUrl="~/Img/off.png" /></ContentTemplate></asp:UpdatePanel>
        <asp:UpdatePanel ID="UpEstado2" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblEstado" runat="server" /></ContentTemplate></asp:UpdatePanel>
        <asp:UpdatePanel ID="UpVelocidad" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Image ID="ImgVelocidad" runat="server" ImageUrl="~/Img/Auto.png" /></ContentTemplate></asp:UpdatePanel>
        <asp:UpdatePanel ID="UpVelocidad2" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblVelocidad" runat="server" /></ContentTemplate></asp:UpdatePanel>
    </a>
    <asp:Panel ID="PanelControls" runat="server">
        <uc:AirZone ID="AirZone" runat="server" Zona="1" Nombre="Zona 1" />
        <uc:AirZone ID="AirZone1" runat="server" Zona="2" Nombre="Zona 2" />
    </asp:Panel>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server"><ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate></asp:UpdatePanel>
</asp:Content>
