<%@ Page Title="Zona" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Zona.aspx.vb" Inherits="WebApp.Zona" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblTitle" runat="server" /></h2>
    <div>Marcha <asp:UpdatePanel ID="UpMarcha" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="CmdMarcha" runat="server" ImageUrl="~/Img/off.png" AlternateText="Marcha" /></ContentTemplate></asp:UpdatePanel></div>
    <div>Manual <asp:UpdatePanel ID="UpManual" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="CmdManual" runat="server" ImageUrl="~/Img/button-gray.png" AlternateText="Manual" /></ContentTemplate></asp:UpdatePanel></div>
    <div><asp:UpdatePanel ID="UpVelocidad" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblVelocidad" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
    <div><asp:HyperLink ID="LnkSleep" runat="server"><asp:UpdatePanel ID="UpSleep" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblSleep" runat="server" /></ContentTemplate></asp:UpdatePanel></asp:HyperLink></div>
    <div><asp:HyperLink ID="LnkModo" runat="server"><asp:UpdatePanel ID="UpModo" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblModo" runat="server" /></ContentTemplate></asp:UpdatePanel></asp:HyperLink></div>
    <div>Programaciones <asp:UpdatePanel ID="UpProgramaciones" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:ImageButton ID="CmdProgramaciones" runat="server" ImageUrl="~/Img/CheckOff.png" AlternateText="Programaciones" /></ContentTemplate></asp:UpdatePanel></div>
    <div><asp:HyperLink ID="LnkTemp" runat="server">Consigna <asp:UpdatePanel ID="UpConsigna" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblConsigna" runat="server" /></ContentTemplate></asp:UpdatePanel></asp:HyperLink></div>
    <div>Temperatura <asp:UpdatePanel ID="UpTemp" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblTemp" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
    <asp:UpdatePanel ID="UpdatePanel1" runat="server"><ContentTemplate><asp:Timer ID="Timer1" runat="server" Interval="5000" /></ContentTemplate></asp:UpdatePanel>
</asp:Content>
