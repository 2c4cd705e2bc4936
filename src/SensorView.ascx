<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="SensorView.ascx.vb" Inherits="WebApp.SensorView" %>
<div><asp:Image ID="ImgTipo" runat="server" />
<asp:Literal ID="LblNombre" runat="server" />
<asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Literal ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
