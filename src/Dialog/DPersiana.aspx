<%@ Page Title="Persiana" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="DPersiana.aspx.vb" Inherits="WebApp.DPersiana1" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2><asp:Literal ID="LblNombre" runat="server" /></h2>
    <ajaxToolkit:TabContainer runat="server">
        <ajaxToolkit:TabPanel ID="Tab1" runat="server" HeaderText="Pulsadores">
            <ContentTemplate>
                <asp:Button ID="CmdUp2" runat="server" Text="SUBIR" />
                <asp:Button ID="CmdSTOP2" runat="server" Text="PARAR" />
                <asp:Button ID="CmdDOWN2" runat="server" Text="BAJAR" />
                <asp:Button ID="CmdAtras" runat="server" Text="VOLVER" />
            </ContentTemplate>
        </ajaxToolkit:TabPanel>
        <ajaxToolkit:TabPanel ID="Tab2" runat="server" HeaderText="Posicion">
            <ContentTemplate>
                <asp:TextBox ID="TxtValue" runat="server" />
                <ajaxToolkit:SliderExtender ID="TxtValue_SliderExtender" runat="server" TargetControlID="TxtValue" Minimum="0" Maximum="100" Orientation="Vertical" />
                <asp:ImageButton ID="CmdUp" runat="server" ImageUrl="~/Img/up.png" AlternateText="Subir" />
                <asp:ImageButton ID="CmdDown" runat="server" ImageUrl="~/Img/down.png" AlternateText="Bajar" />
                <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
                <asp:ImageButton ID="CmdBack" runat="server" ImageUrl="~/Img/back.png" AlternateText="Volver" />
            </ContentTemplate>
        </ajaxToolkit:TabPanel>
        <ajaxToolkit:TabPanel ID="TabPanel1" runat="server" HeaderText="Valor">
            <ContentTemplate>
                <asp:TextBox ID="TxtValor" runat="server" />
                <asp:Button ID="CmdGuardarDirecto" runat="server" Text="GUARDAR" />
            </ContentTemplate>
        </ajaxToolkit:TabPanel>
    </ajaxToolkit:TabContainer>
</asp:Content>
