<%@ Page Title="Energia" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="FrmEnergy.aspx.vb" Inherits="WebApp.FrmEnergy" %>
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
            <asp:Button ID="Cmd3" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View4" runat="server">
            <asp:Chart ID="Chart1" runat="server">
                <ChartAreas><asp:ChartArea Name="ChartArea1" /></ChartAreas>
            </asp:Chart>
        </asp:View>
    </asp:MultiView>
</asp:Content>
