<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default4" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Control</title>
    <asp:PlaceHolder ID="PlaceHolder1" runat="server"><webopt:BundleReference ID="BundleReference1" runat="server" Path="~/bundles/modernizr" /></asp:PlaceHolder>
</head>
<body>
    <form id="Form1" runat="server">
        <asp:ScriptManager ID="ScriptManager1" runat="server" />
        <a id="A1" runat="server" href="~/Default.aspx"><asp:Image ID="ImgLogo" runat="server" ImageUrl="~/Img/logo.png" AlternateText="Logo" /></a>
        <h2><asp:Literal ID="LblTexto" runat="server" Text="INICIAR SESION" /></h2>
        <p>Usuario <asp:TextBox ID="TxtName" runat="server" /></p>
        <p>Clave <asp:TextBox ID="TxtPass" runat="server" TextMode="Password" /></p>
        <p><asp:CheckBox ID="ChkRecordar" runat="server" Text="Recordar" /></p>
        <asp:Button ID="CmdContinuar" runat="server" Text="ENTRAR" />
    </form>
</body>
</html>
