<%@ Control Language="C#" AutoEventWireup="false" CodeBehind="SensorViewLt.ascx.vb" Inherits="WebApp.SensorViewLt" %>
<div><asp:Image ID="ImgTipo" runat="server" />
<asp:UpdatePanel ID="Up" runat="server" UpdateMode="Conditional"><ContentTemplate><asp:Label ID="LblValue" runat="server" /></ContentTemplate></asp:UpdatePanel></div>
