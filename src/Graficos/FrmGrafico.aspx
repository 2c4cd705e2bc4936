<%@ Page Title="Grafico de sensores" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="FrmGrafico.aspx.vb" Inherits="WebApp.FrmGrafico" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:MultiView ID="MultiView1" runat="server" ActiveViewIndex="0">
        <asp:View ID="View1" runat="server">
            Fecha inicial: <asp:Calendar ID="CldIni" runat="server" />
            <asp:Button ID="CmdContinuar1" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View2" runat="server">
            Fecha final: <asp:Calendar ID="CldFin" runat="server" />
            <asp:Button ID="CmdContinuar2" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View3" runat="server">
            <uc:GraficoSelect ID="GraficoSelect1" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect2" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect3" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect4" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect5" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect6" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect7" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect8" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect9" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect10" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect11" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect12" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect13" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect14" runat="server" />
            <uc:GraficoSelect ID="GraficoSelect15" runat="server" />
            <asp:Button ID="CmdContinuar3" runat="server" Text="Continuar" />
        </asp:View>
        <asp:View ID="View4" runat="server">
            <asp:Chart ID="Chart1" runat="server">
                <ChartAreas><asp:ChartArea Name="ChartArea1" /></ChartAreas>
            </asp:Chart>
            <asp:Button ID="CmdTerminar" runat="server" Text="Terminar" />
        </asp:View>
    </asp:MultiView>
</asp:Content>
