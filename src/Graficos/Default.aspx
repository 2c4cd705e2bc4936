<%@ Page Title="Graficos" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Default.aspx.vb" Inherits="WebApp._Default2" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:DropDownList ID="DrpCentrales" runat="server" AutoPostBack="true" />
    <asp:DropDownList ID="DrpTipos" runat="server" AutoPostBack="true">
        <asp:ListItem>Todos</asp:ListItem>
        <asp:ListItem>Booleano</asp:ListItem>
        <asp:ListItem>Analógico</asp:ListItem>
        <asp:ListItem>Analógico rango</asp:ListItem>
        <asp:ListItem>Analógico rango double</asp:ListItem>
        <asp:ListItem>Analógico enteros</asp:ListItem>
    </asp:DropDownList>
    <asp:Panel ID="PanSensors" runat="server">
        <uc:SensorSelect ID="SensorSelect1" runat="server" />
        <uc:SensorSelect ID="SensorSelect2" runat="server" />
        <uc:SensorSelect ID="SensorSelect3" runat="server" />
        <uc:SensorSelect ID="SensorSelect4" runat="server" />
        <uc:SensorSelect ID="SensorSelect5" runat="server" />
        <uc:SensorSelect ID="SensorSelect6" runat="server" />
        <uc:SensorSelect ID="SensorSelect7" runat="server" />
        <uc:SensorSelect ID="SensorSelect8" runat="server" />
        <uc:SensorSelect ID="SensorSelect9" runat="server" />
        <uc:SensorSelect ID="SensorSelect10" runat="server" />
        <uc:SensorSelect ID="SensorSelect11" runat="server" />
        <uc:SensorSelect ID="SensorSelect12" runat="server" />
        <uc:SensorSelect ID="SensorSelect13" runat="server" />
        <uc:SensorSelect ID="SensorSelect14" runat="server" />
        <uc:SensorSelect ID="SensorSelect15" runat="server" />
        <uc:SensorSelect ID="SensorSelect16" runat="server" />
        <uc:SensorSelect ID="SensorSelect17" runat="server" />
        <uc:SensorSelect ID="SensorSelect18" runat="server" />
        <uc:SensorSelect ID="SensorSelect19" runat="server" />
        <uc:SensorSelect ID="SensorSelect20" runat="server" />
        <uc:SensorSelect ID="SensorSelect21" runat="server" />
        <uc:SensorSelect ID="SensorSelect22" runat="server" />
        <uc:SensorSelect ID="SensorSelect23" runat="server" />
        <uc:SensorSelect ID="SensorSelect24" runat="server" />
        <uc:SensorSelect ID="SensorSelect25" runat="server" />
        <uc:SensorSelect ID="SensorSelect26" runat="server" />
        <uc:SensorSelect ID="SensorSelect27" runat="server" />
        <uc:SensorSelect ID="SensorSelect28" runat="server" />
        <uc:SensorSelect ID="SensorSelect29" runat="server" />
        <uc:SensorSelect ID="SensorSelect30" runat="server" />
        <uc:SensorSelect ID="SensorSelect31" runat="server" />
        <uc:SensorSelect ID="SensorSelect32" runat="server" />
        <uc:SensorSelect ID="SensorSelect33" runat="server" />
        <uc:SensorSelect ID="SensorSelect34" runat="server" />
        <uc:SensorSelect ID="SensorSelect35" runat="server" />
        <uc:SensorSelect ID="SensorSelect36" runat="server" />
        <uc:SensorSelect ID="SensorSelect37" runat="server" />
        <uc:SensorSelect ID="SensorSelect38" runat="server" />
        <uc:SensorSelect ID="SensorSelect39" runat="server" />
        <uc:SensorSelect ID="SensorSelect40" runat="server" />
        <uc:SensorSelect ID="SensorSelect41" runat="server" />
        <uc:SensorSelect ID="SensorSelect42" runat="server" />
        <uc:SensorSelect ID="SensorSelect43" runat="server" />
        <uc:SensorSelect ID="SensorSelect44" runat="server" />
        <uc:SensorSelect ID="SensorSelect45" runat="server" />
        <uc:SensorSelect ID="SensorSelect46" runat="server" />
        <uc:SensorSelect ID="SensorSelect47" runat="server" />
        <uc:SensorSelect ID="SensorSelect48" runat="server" />
        <uc:SensorSelect ID="SensorSelect49" runat="server" />
        <uc:SensorSelect ID="SensorSelect50" runat="server" />
        <uc:SensorSelect ID="SensorSelect51" runat="server" />
        <uc:SensorSelect ID="SensorSelect52" runat="server" />
        <uc:SensorSelect ID="SensorSelect53" runat="server" />
        <uc:SensorSelect ID="SensorSelect54" runat="server" />
        <uc:SensorSelect ID="SensorSelect55" runat="server" />
        <uc:SensorSelect ID="SensorSelect56" runat="server" />
        <uc:SensorSelect ID="SensorSelect57" runat="server" />
        <uc:SensorSelect ID="SensorSelect58" runat="server" />
        <uc:SensorSelect ID="SensorSelect59" runat="server" />
        <uc:SensorSelect ID="SensorSelect60" runat="server" />
        <uc:SensorSelect ID="SensorSelect61" runat="server" />
        <uc:SensorSelect ID="SensorSelect62" runat="server" />
        <uc:SensorSelect ID="SensorSelect63" runat="server" />
        <uc:SensorSelect ID="SensorSelect64" runat="server" />
        <uc:SensorSelect ID="SensorSelect65" runat="server" />
        <uc:SensorSelect ID="SensorSelect66" runat="server" />
        <uc:SensorSelect ID="SensorSelect67" runat="server" />
        <uc:SensorSelect ID="SensorSelect68" runat="server" />
        <uc:SensorSelect ID="SensorSelect69" runat="server" />
        <uc:SensorSelect ID="SensorSelect70" runat="server" />
        <uc:SensorSelect ID="SensorSelect71" runat="server" />
        <uc:SensorSelect ID="SensorSelect72" runat="server" />
        <uc:SensorSelect ID="SensorSelect73" runat="server" />
        <uc:SensorSelect ID="SensorSelect74" runat="server" />
        <uc:SensorSelect ID="SensorSelect75" runat="server" />
        <uc:SensorSelect ID="SensorSelect76" runat="server" />
        <uc:SensorSelect ID="SensorSelect77" runat="server" />
        <uc:SensorSelect ID="SensorSelect78" runat="server" />
        <uc:SensorSelect ID="SensorSelect79" runat="server" />
        <uc:SensorSelect ID="SensorSelect80" runat="server" />
        <uc:SensorSelect ID="SensorSelect81" runat="server" />
        <uc:SensorSelect ID="SensorSelect82" runat="server" />
        <uc:SensorSelect ID="SensorSelect83" runat="server" />
        <uc:SensorSelect ID="SensorSelect84" runat="server" />
        <uc:SensorSelect ID="SensorSelect85" runat="server" />
        <uc:SensorSelect ID="SensorSelect86" runat="server" />
        <uc:SensorSelect ID="SensorSelect87" runat="server" />
        <uc:SensorSelect ID="SensorSelect88" runat="server" />
        <uc:SensorSelect ID="SensorSelect89" runat="server" />
        <uc:SensorSelect ID="SensorSelect90" runat="server" />
        <uc:SensorSelect ID="SensorSelect91" runat="server" />
        <uc:SensorSelect ID="SensorSelect92" runat="server" />
        <uc:SensorSelect ID="SensorSelect93" runat="server" />
        <uc:SensorSelect ID="SensorSelect94" runat="server" />
        <uc:SensorSelect ID="SensorSelect95" runat="server" />
        <uc:SensorSelect ID="SensorSelect96" runat="server" />
        <uc:SensorSelect ID="SensorSelect97" runat="server" />
        <uc:SensorSelect ID="SensorSelect98" runat="server" />
        <uc:SensorSelect ID="SensorSelect99" runat="server" />
        <uc:SensorSelect ID="SensorSelect100" runat="server" />
    </asp:Panel>
    <asp:Button ID="CmdNext" runat="server" Text="Siguiente" />
</asp:Content>
