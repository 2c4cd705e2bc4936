<%@ Page Title="Fecha y hora" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Data_Time.aspx.vb" Inherits="WebApp.Data_Time" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:Panel ID="Panel" runat="server">
        <uc:CtrDataTime ID="CtrDataTime1" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime2" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime3" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime4" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime5" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime6" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime7" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime8" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime9" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime10" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime11" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime12" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime13" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime14" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime15" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime16" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime17" runat="server" />
        <uc:CtrDataTime ID="CtrDataTime18" runat="server" />
    </asp:Panel>
</asp:Content>
