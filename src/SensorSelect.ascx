<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="SensorSelect.ascx.vb" Inherits="WebApp.SensorSelect" %>
<asp:UpdatePanel ID="Up" runat="server">
    <ContentTemplate>
        <div><asp:ImageButton ID="CmdCheck" runat="server" ImageUrl="~/Img/checkoff.png" /> <asp:Image ID="ImgTipo" runat="server" ImageUrl="~/Img/button-gray.png" /> <asp:Literal ID="LblNombre" runat="server" /></div>
    </ContentTemplate>
</asp:UpdatePanel>
