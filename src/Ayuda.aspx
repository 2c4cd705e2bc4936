<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="Ayuda.aspx.vb" Inherits="WebApp.Ayuda" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Ayuda</title>
</head>
<body>
    <form id="form1" runat="server">
        <h2>Ayuda</h2>
        <p><asp:HyperLink ID="HypAvan" runat="server" NavigateUrl="~/Avanzado.aspx" ImageUrl="~/Img/menu.png" Text="Avanzado" /></p>
        <p>Mando de Kodi: <asp:HyperLink ID="HypAvanzado" runat="server" NavigateUrl="~/Avanzado.aspx" Text="Avanzado" /></p>
        <p>API JSON-RPC de Kodi: <asp:HyperLink ID="HypApi" runat="server" Text="API" /></p>
    </form>
</body>
</html>
