<%@ Page Title="Habilitar horarios" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="EnableHorarios.aspx.vb" Inherits="WebApp.EnableHorarios" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Guardar" /> Guardar
    <asp:DropDownList ID="DrpCentrales" runat="server" AutoPostBack="true" />
    <asp:DropDownList ID="DrpSistemas" runat="server" AutoPostBack="true">
        <asp:ListItem>Todos</asp:ListItem>
        <asp:ListItem>Circuitos</asp:ListItem>
        <asp:ListItem>Condicionados</asp:ListItem>
        <asp:ListItem>Escenas</asp:ListItem>
        <asp:ListItem>Funciones especiales</asp:ListItem>
    </asp:DropDownList>
    <asp:Panel ID="Pan" runat="server">
        <uc:CtrCheck ID="CrtCheck" runat="server" />
        <uc:CtrCheck ID="CrtCheck1" runat="server" />
        <uc:CtrCheck ID="CrtCheck2" runat="server" />
        <uc:CtrCheck ID="CrtCheck3" runat="server" />
        <uc:CtrCheck ID="CrtCheck4" runat="server" />
        <uc:CtrCheck ID="CrtCheck5" runat="server" />
        <uc:CtrCheck ID="CrtCheck6" runat="server" />
        <uc:CtrCheck ID="CrtCheck7" runat="server" />
        <uc:CtrCheck ID="CrtCheck8" runat="server" />
        <uc:CtrCheck ID="CrtCheck9" runat="server" />
        <uc:CtrCheck ID="CrtCheck10" runat="server" />
        <uc:CtrCheck ID="CrtCheck11" runat="server" />
        <uc:CtrCheck ID="CrtCheck12" runat="server" />
        <uc:CtrCheck ID="CrtCheck13" runat="server" />
        <uc:CtrCheck ID="CrtCheck14" runat="server" />
        <uc:CtrCheck ID="CrtCheck15" runat="server" />
        <uc:CtrCheck ID="CrtCheck16" runat="server" />
        <uc:CtrCheck ID="CrtCheck17" runat="server" />
        <uc:CtrCheck ID="CrtCheck18" runat="server" />
        <uc:CtrCheck ID="CrtCheck19" runat="server" />
        <uc:CtrCheck ID="CrtCheck20" runat="server" />
        <uc:CtrCheck ID="CrtCheck21" runat="server" />
        <uc:CtrCheck ID="CrtCheck22" runat="server" />
        <uc:CtrCheck ID="CrtCheck23" runat="server" />
        <uc:CtrCheck ID="CrtCheck24" runat="server" />
        <uc:CtrCheck ID="CrtCheck25" runat="server" />
        <uc:CtrCheck ID="CrtCheck26" runat="server" />
        <uc:CtrCheck ID="CrtCheck27" runat="server" />
        <uc:CtrCheck ID="CrtCheck28" runat="server" />
        <uc:CtrCheck ID="CrtCheck29" runat="server" />
        <uc:CtrCheck ID="CrtCheck30" runat="server" />
        <uc:CtrCheck ID="CrtCheck31" runat="server" />
        <uc:CtrCheck ID="CrtCheck32" runat="server" />
        <uc:CtrCheck ID="CrtCheck33" runat="server" />
        <uc:CtrCheck ID="CrtCheck34" runat="server" />
        <uc:CtrCheck ID="CrtCheck35" runat="server" />
        <uc:CtrCheck ID="CrtCheck36" runat="server" />
        <uc:CtrCheck ID="CrtCheck37" runat="server" />
        <uc:CtrCheck ID="CrtCheck38" runat="server" />
        <uc:CtrCheck ID="CrtCheck39" runat="server" />
        <uc:CtrCheck ID="CrtCheck40" runat="server" />
        <uc:CtrCheck ID="CrtCheck41" runat="server" />
        <uc:CtrCheck ID="CrtCheck42" runat="server" />
        <uc:CtrCheck ID="CrtCheck43" runat="server" />
        <uc:CtrCheck ID="CrtCheck44" runat="server" />
        <uc:CtrCheck ID="CrtCheck45" runat="server" />
        <uc:CtrCheck ID="CrtCheck46" runat="server" />
        <uc:CtrCheck ID="CrtCheck47" runat="server" />
        <uc:CtrCheck ID="CrtCheck48" runat="server" />
        <uc:CtrCheck ID="CrtCheck49" runat="server" />
        <uc:CtrCheck ID="CrtCheck50" runat="server" />
        <uc:CtrCheck ID="CrtCheck51" runat="server" />
        <uc:CtrCheck ID="CrtCheck52" runat="server" />
        <uc:CtrCheck ID="CrtCheck53" runat="server" />
        <uc:CtrCheck ID="CrtCheck54" runat="server" />
        <uc:CtrCheck ID="CrtCheck55" runat="server" />
        <uc:CtrCheck ID="CrtCheck56" runat="server" />
        <uc:CtrCheck ID="CrtCheck57" runat="server" />
        <uc:CtrCheck ID="CrtCheck58" runat="server" />
        <uc:CtrCheck ID="CrtCheck59" runat="server" />
        <uc:CtrCheck ID="CrtCheck60" runat="server" />
        <uc:CtrCheck ID="CrtCheck61" runat="server" />
        <uc:CtrCheck ID="CrtCheck62" runat="server" />
        <uc:CtrCheck ID="CrtCheck63" runat="server" />
        <uc:CtrCheck ID="CrtCheck64" runat="server" />
        <uc:CtrCheck ID="CrtCheck65" runat="server" />
        <uc:CtrCheck ID="CrtCheck66" runat="server" />
        <uc:CtrCheck ID="CrtCheck67" runat="server" />
        <uc:CtrCheck ID="CrtCheck68" runat="server" />
        <uc:CtrCheck ID="CrtCheck69" runat="server" />
        <uc:CtrCheck ID="CrtCheck70" runat="server" />
        <uc:CtrCheck ID="CrtCheck71" runat="server" />
        <uc:CtrCheck ID="CrtCheck72" runat="server" />
        <uc:CtrCheck ID="CrtCheck73" runat="server" />
        <uc:CtrCheck ID="CrtCheck74" runat="server" />
        <uc:CtrCheck ID="CrtCheck75" runat="server" />
        <uc:CtrCheck ID="CrtCheck76" runat="server" />
        <uc:CtrCheck ID="CrtCheck77" runat="server" />
        <uc:CtrCheck ID="CrtCheck78" runat="server" />
        <uc:CtrCheck ID="CrtCheck79" runat="server" />
        <uc:CtrCheck ID="CrtCheck80" runat="server" />
        <uc:CtrCheck ID="CrtCheck81" runat="server" />
        <uc:CtrCheck ID="CrtCheck82" runat="server" />
        <uc:CtrCheck ID="CrtCheck83" runat="server" />
        <uc:CtrCheck ID="CrtCheck84" runat="server" />
        <uc:CtrCheck ID="CrtCheck85" runat="server" />
        <uc:CtrCheck ID="CrtCheck86" runat="server" />
        <uc:CtrCheck ID="CrtCheck87" runat="server" />
        <uc:CtrCheck ID="CrtCheck88" runat="server" />
        <uc:CtrCheck ID="CrtCheck89" runat="server" />
        <uc:CtrCheck ID="CrtCheck90" runat="server" />
        <uc:CtrCheck ID="CrtCheck91" runat="server" />
        <uc:CtrCheck ID="CrtCheck92" runat="server" />
        <uc:CtrCheck ID="CrtCheck93" runat="server" />
        <uc:CtrCheck ID="CrtCheck94" runat="server" />
        <uc:CtrCheck ID="CrtCheck95" runat="server" />
        <uc:CtrCheck ID="CrtCheck96" runat="server" />
        <uc:CtrCheck ID="CrtCheck97" runat="server" />
        <uc:CtrCheck ID="CrtCheck98" runat="server" />
        <uc:CtrCheck ID="CrtCheck99" runat="server" />
        <uc:CtrCheck ID="CrtCheck100" runat="server" />
    </asp:Panel>
</asp:Content>
