<%@ Page Title="Energia" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="FrmEnergy3.aspx.vb" Inherits="WebApp.FrmEnergy3" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:MultiView ID="MultiView1" runat="server" ActiveViewIndex="0">
        <asp:View ID="View1" runat="server">
            Fecha inicial: <asp:Calendar ID="CldIni" runat="server" />
            <asp:Button ID="Cmd1" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View2" runat="server">
            Fecha final: <asp:Calendar ID="CldFin" runat="server" />
            <asp:Button ID="Cmd2" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View3" runat="server">
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy1" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy2" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy3" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy4" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy5" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy6" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy7" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy8" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy9" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy10" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy11" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy12" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy13" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy14" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy15" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy16" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy17" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy18" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy19" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy20" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy21" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy22" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy23" runat="server" />
            <uc:GraficoSelectEnergy ID="GraficoSelectEnergy24" runat="server" />
            <asp:Button ID="Cmd3" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View4" runat="server">
            <asp:Chart ID="Chart1" runat="server">
                <ChartAreas><asp:ChartArea Name="ChartArea1" /></ChartAreas>
            </asp:Chart>
        </asp:View>
    </asp:MultiView>
</asp:Content>
