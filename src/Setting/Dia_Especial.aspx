<%@ Page Title="Dias especiales" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Dia_Especial.aspx.vb" Inherits="WebApp.Dia_Especial" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:MultiView ID="MultiHead" runat="server" ActiveViewIndex="0">
        <asp:View ID="ViewBoton" runat="server">
            <asp:ImageButton ID="CmdNew" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Nuevo" /> Nuevo <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Guardar" /> Guardar
            <h2><asp:Literal ID="LblDia" runat="server" /></h2>
        </asp:View>
        <asp:View ID="ViewTitle" runat="server"><h2><asp:Literal ID="LblTitle" runat="server" /></h2></asp:View>
    </asp:MultiView>
    <asp:MultiView ID="MultViewBody" runat="server" ActiveViewIndex="0">
        <asp:View ID="View1" runat="server">
            <uc:List ID="List0" runat="server" />
            <uc:List ID="List1" runat="server" />
            <uc:List ID="List2" runat="server" />
            <uc:List ID="List3" runat="server" />
            <uc:List ID="List4" runat="server" />
            <uc:List ID="List5" runat="server" />
            <uc:List ID="List6" runat="server" />
            <uc:List ID="List7" runat="server" />
            <uc:List ID="List8" runat="server" />
            <uc:List ID="List9" runat="server" />
            <uc:List ID="List10" runat="server" />
            <uc:List ID="List11" runat="server" />
            <uc:List ID="List12" runat="server" />
            <uc:List ID="List13" runat="server" />
            <uc:List ID="List14" runat="server" />
            <uc:List ID="List15" runat="server" />
            <uc:List ID="List16" runat="server" />
            <uc:List ID="List17" runat="server" />
            <uc:List ID="List18" runat="server" />
            <uc:List ID="List19" runat="server" />
            <uc:List ID="List20" runat="server" />
            <uc:List ID="List21" runat="server" />
            <uc:List ID="List22" runat="server" />
            <uc:List ID="List23" runat="server" />
        </asp:View>
        <asp:View ID="ViewEditDelete" runat="server">
            <uc:List ID="ListEdit" runat="server" Text="Editar" ImageUrl="~/Img/menu.png" />
            <uc:List ID="ListDelete" runat="server" Text="Eliminar" ImageUrl="~/Img/menu.png" />
            <asp:Button ID="CmdCancelView1" runat="server" Text="Cancelar" />
        </asp:View>
        <asp:View ID="ViewSelectDate" runat="server">
            <asp:Calendar ID="Calendar1" runat="server" />
            <asp:Button ID="CmdCancelar" runat="server" Text="Cancelar" /> <asp:Button ID="CmdDateOk" runat="server" Text="Aceptar" />
        </asp:View>
        <asp:View ID="ViewConfirmar" runat="server">
            <uc:List ID="LstConfirm" runat="server" />
            <asp:Button ID="CmdCancel" runat="server" Text="Cancelar" /> <asp:Button ID="CmdConfirmar" runat="server" Text="Confirmar" />
        </asp:View>
    </asp:MultiView>
</asp:Content>
