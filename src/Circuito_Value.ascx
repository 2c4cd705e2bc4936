<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="Circuito_Value.ascx.vb" Inherits="WebApp.Circuito_Value" %>
<div>
    <asp:UpdatePanel ID="UpImg" runat="server" UpdateMode="Conditional"><ContentTemplate>
        <asp:ImageButton ID="Cmd" runat="server" ImageUrl="~/Img/button-gray.png" AlternateText="Cambiar" />
        <asp:ImageButton ID="CmdDel" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Quitar" /> Quitar
    </ContentTemplate></asp:UpdatePanel>
    <asp:Literal ID="LblNombre" runat="server" />
    <asp:UpdatePanel ID="UpValue" runat="server" UpdateMode="Conditional"><ContentTemplate>
        <asp:Literal ID="LblValue" runat="server" />
    </ContentTemplate></asp:UpdatePanel>
</div>
