<%@ Page Title="Horarios" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Horarios.aspx.vb" Inherits="WebApp.Horarios" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <asp:MultiView ID="MultViewTop" runat="server" ActiveViewIndex="0">
        <asp:View ID="View1" runat="server">
            <asp:ImageButton ID="CmdNew" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Nuevo" /> Nuevo <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Guardar" /> Guardar
            <asp:DropDownList ID="DrpEquipos" runat="server" AutoPostBack="true">
                <asp:ListItem Value="-1">Todos los tipos</asp:ListItem>
                <asp:ListItem Value="0">Alumbrado</asp:ListItem>
                <asp:ListItem Value="1">Persianas</asp:ListItem>
                <asp:ListItem Value="2">Reguladores</asp:ListItem>
                <asp:ListItem Value="3">RGB</asp:ListItem>
                <asp:ListItem Value="4">Tres etapas</asp:ListItem>
                <asp:ListItem Value="5">Dos etapas</asp:ListItem>
                <asp:ListItem Value="6">Temperatura negativa</asp:ListItem>
                <asp:ListItem Value="7">Valor 0-220</asp:ListItem>
                <asp:ListItem Value="8">Temperatura</asp:ListItem>
                <asp:ListItem Value="9">Valor 0-100</asp:ListItem>
                <asp:ListItem Value="10">Valor 0-200</asp:ListItem>
                <asp:ListItem Value="11">Valor 0-2000</asp:ListItem>
                <asp:ListItem Value="12">Valor 0-20000</asp:ListItem>
                <asp:ListItem Value="100">Escenas</asp:ListItem>
                <asp:ListItem Value="200">Clima</asp:ListItem>
                <asp:ListItem Value="300">Funciones especiales</asp:ListItem>
            </asp:DropDownList>
            <asp:DropDownList ID="DrpCentrales" runat="server" AutoPostBack="true" />
            <asp:DropDownList ID="DrpSistemas" runat="server" AutoPostBack="true" />
        </asp:View>
        <asp:View ID="ViewEdit" runat="server"><h2><asp:Literal ID="LblTitle" runat="server" /></h2></asp:View>
    </asp:MultiView>
    <asp:MultiView ID="MultiViewBody" runat="server" ActiveViewIndex="0">
        <asp:View ID="ViewProgramaciones" runat="server">
            <asp:Panel ID="Pan" runat="server">
                <uc:CtrHorario ID="CtrHorario1" runat="server" />
                <uc:CtrHorario ID="CtrHorario2" runat="server" />
                <uc:CtrHorario ID="CtrHorario3" runat="server" />
                <uc:CtrHorario ID="CtrHorario4" runat="server" />
                <uc:CtrHorario ID="CtrHorario5" runat="server" />
                <uc:CtrHorario ID="CtrHorario6" runat="server" />
                <uc:CtrHorario ID="CtrHorario7" runat="server" />
                <uc:CtrHorario ID="CtrHorario8" runat="server" />
                <uc:CtrHorario ID="CtrHorario9" runat="server" />
                <uc:CtrHorario ID="CtrHorario10" runat="server" />
                <uc:CtrHorario ID="CtrHorario11" runat="server" />
                <uc:CtrHorario ID="CtrHorario12" runat="server" />
                <uc:CtrHorario ID="CtrHorario13" runat="server" />
                <uc:CtrHorario ID="CtrHorario14" runat="server" />
                <uc:CtrHorario ID="CtrHorario15" runat="server" />
                <uc:CtrHorario ID="CtrHorario16" runat="server" />
                <uc:CtrHorario ID="CtrHorario17" runat="server" />
                <uc:CtrHorario ID="CtrHorario18" runat="server" />
                <uc:CtrHorario ID="CtrHorario19" runat="server" />
                <uc:CtrHorario ID="CtrHorario20" runat="server" />
                <uc:CtrHorario ID="CtrHorario21" runat="server" />
                <uc:CtrHorario ID="CtrHorario22" runat="server" />
                <uc:CtrHorario ID="CtrHorario23" runat="server" />
                <uc:CtrHorario ID="CtrHorario24" runat="server" />
                <uc:CtrHorario ID="CtrHorario25" runat="server" />
                <uc:CtrHorario ID="CtrHorario26" runat="server" />
                <uc:CtrHorario ID="CtrHorario27" runat="server" />
                <uc:CtrHorario ID="CtrHorario28" runat="server" />
                <uc:CtrHorario ID="CtrHorario29" runat="server" />
                <uc:CtrHorario ID="CtrHorario30" runat="server" />
                <uc:CtrHorario ID="CtrHorario31" runat="server" />
                <uc:CtrHorario ID="CtrHorario32" runat="server" />
                <uc:CtrHorario ID="CtrHorario33" runat="server" />
                <uc:CtrHorario ID="CtrHorario34" runat="server" />
                <uc:CtrHorario ID="CtrHorario35" runat="server" />
                <uc:CtrHorario ID="CtrHorario36" runat="server" />
                <uc:CtrHorario ID="CtrHorario37" runat="server" />
                <uc:CtrHorario ID="CtrHorario38" runat="server" />
                <uc:CtrHorario ID="CtrHorario39" runat="server" />
                <uc:CtrHorario ID="CtrHorario40" runat="server" />
                <uc:CtrHorario ID="CtrHorario41" runat="server" />
                <uc:CtrHorario ID="CtrHorario42" runat="server" />
                <uc:CtrHorario ID="CtrHorario43" runat="server" />
                <uc:CtrHorario ID="CtrHorario44" runat="server" />
                <uc:CtrHorario ID="CtrHorario45" runat="server" />
                <uc:CtrHorario ID="CtrHorario46" runat="server" />
                <uc:CtrHorario ID="CtrHorario47" runat="server" />
                <uc:CtrHorario ID="CtrHorario48" runat="server" />
                <uc:CtrHorario ID="CtrHorario49" runat="server" />
                <uc:CtrHorario ID="CtrHorario50" runat="server" />
                <uc:CtrHorario ID="CtrHorario51" runat="server" />
                <uc:CtrHorario ID="CtrHorario52" runat="server" />
                <uc:CtrHorario ID="CtrHorario53" runat="server" />
                <uc:CtrHorario ID="CtrHorario54" runat="server" />
                <uc:CtrHorario ID="CtrHorario55" runat="server" />
                <uc:CtrHorario ID="CtrHorario56" runat="server" />
                <uc:CtrHorario ID="CtrHorario57" runat="server" />
                <uc:CtrHorario ID="CtrHorario58" runat="server" />
                <uc:CtrHorario ID="CtrHorario59" runat="server" />
                <uc:CtrHorario ID="CtrHorario60" runat="server" />
                <uc:CtrHorario ID="CtrHorario61" runat="server" />
                <uc:CtrHorario ID="CtrHorario62" runat="server" />
                <uc:CtrHorario ID="CtrHorario63" runat="server" />
                <uc:CtrHorario ID="CtrHorario64" runat="server" />
                <uc:CtrHorario ID="CtrHorario65" runat="server" />
                <uc:CtrHorario ID="CtrHorario66" runat="server" />
                <uc:CtrHorario ID="CtrHorario67" runat="server" />
                <uc:CtrHorario ID="CtrHorario68" runat="server" />
                <uc:CtrHorario ID="CtrHorario69" runat="server" />
                <uc:CtrHorario ID="CtrHorario70" runat="server" />
                <uc:CtrHorario ID="CtrHorario71" runat="server" />
                <uc:CtrHorario ID="CtrHorario72" runat="server" />
                <uc:CtrHorario ID="CtrHorario73" runat="server" />
                <uc:CtrHorario ID="CtrHorario74" runat="server" />
                <uc:CtrHorario ID="CtrHorario75" runat="server" />
                <uc:CtrHorario ID="CtrHorario76" runat="server" />
                <uc:CtrHorario ID="CtrHorario77" runat="server" />
                <uc:CtrHorario ID="CtrHorario78" runat="server" />
                <uc:CtrHorario ID="CtrHorario79" runat="server" />
                <uc:CtrHorario ID="CtrHorario80" runat="server" />
                <uc:CtrHorario ID="CtrHorario81" runat="server" />
                <uc:CtrHorario ID="CtrHorario82" runat="server" />
                <uc:CtrHorario ID="CtrHorario83" runat="server" />
                <uc:CtrHorario ID="CtrHorario84" runat="server" />
                <uc:CtrHorario ID="CtrHorario85" runat="server" />
                <uc:CtrHorario ID="CtrHorario86" runat="server" />
                <uc:CtrHorario ID="CtrHorario87" runat="server" />
                <uc:CtrHorario ID="CtrHorario88" runat="server" />
                <uc:CtrHorario ID="CtrHorario89" runat="server" />
                <uc:CtrHorario ID="CtrHorario90" runat="server" />
                <uc:CtrHorario ID="CtrHorario91" runat="server" />
                <uc:CtrHorario ID="CtrHorario92" runat="server" />
                <uc:CtrHorario ID="CtrHorario93" runat="server" />
                <uc:CtrHorario ID="CtrHorario94" runat="server" />
                <uc:CtrHorario ID="CtrHorario95" runat="server" />
                <uc:CtrHorario ID="CtrHorario96" runat="server" />
                <uc:CtrHorario ID="CtrHorario97" runat="server" />
                <uc:CtrHorario ID="CtrHorario98" runat="server" />
                <uc:CtrHorario ID="CtrHorario99" runat="server" />
                <uc:CtrHorario ID="CtrHorario100" runat="server" />
            </asp:Panel>
            <asp:Button ID="CmdSaveDown" runat="server" Text="Guardar" />
        </asp:View>
        <asp:View ID="ViewEditDelete" runat="server">
            <uc:List ID="ListEdit" runat="server" Text="Editar" ImageUrl="~/Img/menu.png" />
            <uc:List ID="ListDelete" runat="server" Text="Eliminar" ImageUrl="~/Img/menu.png" />
            <asp:Button ID="CmdCancelView1" runat="server" Text="Cancelar" />
        </asp:View>
        <asp:View ID="ViewSelectType" runat="server">
            <uc:List ID="LstSelectCir" runat="server" Text="Circuitos" ImageUrl="~/Img/menu.png" />
            <uc:List ID="LstSelectCondicionado" runat="server" Text="Clima" ImageUrl="~/Img/menu.png" />
            <uc:List ID="LstSelectEscena" runat="server" Text="Escenas" ImageUrl="~/Img/menu.png" />
            <uc:List ID="LstSelectFunEsp" runat="server" Text="Funciones especiales" ImageUrl="~/Img/menu.png" />
            <asp:Button ID="CmdCancelView2" runat="server" Text="Cancelar" />
        </asp:View>
        <asp:View ID="ViewSelectDevice" runat="server">
            <asp:Panel ID="PanDv" runat="server">
                <uc:List ID="List101" runat="server" />
                <uc:List ID="List102" runat="server" />
                <uc:List ID="List103" runat="server" />
                <uc:List ID="List104" runat="server" />
                <uc:List ID="List105" runat="server" />
                <uc:List ID="List106" runat="server" />
                <uc:List ID="List107" runat="server" />
                <uc:List ID="List108" runat="server" />
                <uc:List ID="List109" runat="server" />
                <uc:List ID="List110" runat="server" />
                <uc:List ID="List111" runat="server" />
                <uc:List ID="List112" runat="server" />
                <uc:List ID="List113" runat="server" />
                <uc:List ID="List114" runat="server" />
                <uc:List ID="List115" runat="server" />
                <uc:List ID="List116" runat="server" />
                <uc:List ID="List117" runat="server" />
                <uc:List ID="List118" runat="server" />
                <uc:List ID="List119" runat="server" />
                <uc:List ID="List120" runat="server" />
                <uc:List ID="List121" runat="server" />
                <uc:List ID="List122" runat="server" />
                <uc:List ID="List123" runat="server" />
                <uc:List ID="List124" runat="server" />
                <uc:List ID="List125" runat="server" />
                <uc:List ID="List126" runat="server" />
                <uc:List ID="List127" runat="server" />
                <uc:List ID="List128" runat="server" />
                <uc:List ID="List129" runat="server" />
                <uc:List ID="List130" runat="server" />
                <uc:List ID="List131" runat="server" />
                <uc:List ID="List132" runat="server" />
                <uc:List ID="List133" runat="server" />
                <uc:List ID="List134" runat="server" />
                <uc:List ID="List135" runat="server" />
                <uc:List ID="List136" runat="server" />
                <uc:List ID="List137" runat="server" />
                <uc:List ID="List138" runat="server" />
                <uc:List ID="List139" runat="server" />
                <uc:List ID="List140" runat="server" />
                <uc:List ID="List141" runat="server" />
                <uc:List ID="List142" runat="server" />
                <uc:List ID="List143" runat="server" />
                <uc:List ID="List144" runat="server" />
                <uc:List ID="List145" runat="server" />
                <uc:List ID="List146" runat="server" />
                <uc:List ID="List147" runat="server" />
                <uc:List ID="List148" runat="server" />
                <uc:List ID="List149" runat="server" />
                <uc:List ID="List150" runat="server" />
                <uc:List ID="List151" runat="server" />
                <uc:List ID="List152" runat="server" />
                <uc:List ID="List153" runat="server" />
                <uc:List ID="List154" runat="server" />
                <uc:List ID="List155" runat="server" />
                <uc:List ID="List156" runat="server" />
                <uc:List ID="List157" runat="server" />
                <uc:List ID="List158" runat="server" />
                <uc:List ID="List159" runat="server" />
                <uc:List ID="List160" runat="server" />
                <uc:List ID="List161" runat="server" />
                <uc:List ID="List162" runat="server" />
                <uc:List ID="List163" runat="server" />
                <uc:List ID="List164" runat="server" />
                <uc:List ID="List165" runat="server" />
                <uc:List ID="List166" runat="server" />
                <uc:List ID="List167" runat="server" />
                <uc:List ID="List168" runat="server" />
                <uc:List ID="List169" runat="server" />
                <uc:List ID="List170" runat="server" />
                <uc:List ID="List171" runat="server" />
                <uc:List ID="List172" runat="server" />
                <uc:List ID="List173" runat="server" />
                <uc:List ID="List174" runat="server" />
                <uc:List ID="List175" runat="server" />
                <uc:List ID="List176" runat="server" />
                <uc:List ID="List177" runat="server" />
                <uc:List ID="List178" runat="server" />
                <uc:List ID="List179" runat="server" />
                <uc:List ID="List180" runat="server" />
                <uc:List ID="List181" runat="server" />
                <uc:List ID="List182" runat="server" />
                <uc:List ID="List183" runat="server" />
                <uc:List ID="List184" runat="server" />
                <uc:List ID="List185" runat="server" />
                <uc:List ID="List186" runat="server" />
                <uc:List ID="List187" runat="server" />
                <uc:List ID="List188" runat="server" />
                <uc:List ID="List189" runat="server" />
                <uc:List ID="List190" runat="server" />
                <uc:List ID="List191" runat="server" />
                <uc:List ID="List192" runat="server" />
                <uc:List ID="List193" runat="server" />
                <uc:List ID="List194" runat="server" />
                <uc:List ID="List195" runat="server" />
                <uc:List ID="List196" runat="server" />
                <uc:List ID="List197" runat="server" />
                <uc:List ID="List198" runat="server" />
                <uc:List ID="List199" runat="server" />
                <uc:List ID="List200" runat="server" />
            </asp:Panel>
            <asp:Button ID="CmdCancelView3" runat="server" Text="Cancelar" />
        </asp:View>
        <asp:View ID="ViewEditHour" runat="server">
            <asp:TextBox ID="TxtHora" runat="server" />
            <ajaxToolkit:MaskedEditExtender ID="TxtHora_MkEExt" runat="server" TargetControlID="TxtHora" Mask="99:99" MaskType="Time" />
            <asp:Literal ID="LblErrorHora" runat="server" Visible="false" Text="Hora incorrecta" />
            <asp:ImageButton ID="CmdOkHour" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Aceptar" /> Aceptar <asp:ImageButton ID="CmdBacklHour" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Volver" /> Volver
        </asp:View>
        <asp:View ID="ViewEditEtapas" runat="server">
            <asp:DropDownList ID="DrpValoresEtapas" runat="server" />
            <asp:ImageButton ID="CmdBackEtapas" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Volver" /> Volver <asp:ImageButton ID="CmdOkEtapas" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Aceptar" /> Aceptar
        </asp:View>
        <asp:View ID="ViewRGB" runat="server">
            <asp:Button ID="Cmd1" runat="server" Text="1" />
            <asp:Button ID="Cmd2" runat="server" Text="2" />
            <asp:Button ID="Cmd3" runat="server" Text="3" />
            <asp:Button ID="Cmd4" runat="server" Text="4" />
            <asp:Button ID="Cmd5" runat="server" Text="5" />
            <asp:Button ID="Cmd6" runat="server" Text="6" />
            <asp:Button ID="Cmd7" runat="server" Text="7" />
            <asp:Button ID="Cmd8" runat="server" Text="8" />
            <asp:Button ID="Cmd9" runat="server" Text="9" />
            <asp:Button ID="Cmd10" runat="server" Text="10" />
            <asp:Button ID="Cmd11" runat="server" Text="11" />
            <asp:Button ID="Cmd12" runat="server" Text="12" />
            <asp:Button ID="Cmd13" runat="server" Text="13" />
            <asp:Button ID="Cmd14" runat="server" Text="14" />
            <asp:Button ID="Cmd15" runat="server" Text="15" />
            <asp:Button ID="Cmd16" runat="server" Text="16" />
            <asp:Button ID="Cmd17" runat="server" Text="17" />
            <asp:Button ID="Cmd18" runat="server" Text="18" />
            <asp:Button ID="Cmd19" runat="server" Text="19" />
            <asp:Button ID="Cmd20" runat="server" Text="20" />
            <asp:Button ID="Cmd21" runat="server" Text="21" />
            <asp:Button ID="Cmd22" runat="server" Text="22" />
            <asp:Button ID="Cmd23" runat="server" Text="23" />
            <asp:Button ID="Cmd24" runat="server" Text="24" />
            <asp:Button ID="Cmd25" runat="server" Text="25" />
            <asp:Button ID="Cmd26" runat="server" Text="26" />
            <asp:Button ID="Cmd27" runat="server" Text="27" />
            <asp:Button ID="Cmd28" runat="server" Text="28" />
            <asp:Button ID="Cmd29" runat="server" Text="29" />
            <asp:Button ID="Cmd30" runat="server" Text="30" />
            <asp:Button ID="CmdRamdomRGB" runat="server" Text="Aleatorio" /> <asp:Button ID="CmdOffRGB" runat="server" Text="Apagado" /> <asp:Button ID="CmdBackRGB" runat="server" Text="Volver" />
        </asp:View>
        <asp:View ID="ViewEditBarra" runat="server">
            <asp:TextBox ID="TxtBarra" runat="server" />
            <ajaxToolkit:SliderExtender ID="TxtBarra_SliderExtender" runat="server" TargetControlID="TxtBarra" Minimum="0" Maximum="100" />
            <asp:ImageButton ID="CmdUpBarra" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Subir" /> Subir <asp:ImageButton ID="CmdDownBarra" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Bajar" /> Bajar <asp:ImageButton ID="CmdOkBarra" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Aceptar" /> Aceptar <asp:ImageButton ID="CmdBackBarra" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Volver" /> Volver
        </asp:View>
        <asp:View ID="ViewEditValor" runat="server">
            <asp:TextBox ID="TxtValor" runat="server" />
            <asp:ImageButton ID="CmdOkValor" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Aceptar" /> Aceptar <asp:ImageButton ID="CmdBackValor" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Volver" /> Volver
        </asp:View>
        <asp:View ID="ViewConfirmar" runat="server">
            <uc:CtrHorario ID="CtrHorConfirmacion" runat="server" />
            <asp:Button ID="CmdCancelar" runat="server" Text="Cancelar" /> <asp:Button ID="CmdConfirmar" runat="server" Text="Confirmar" />
        </asp:View>
        <asp:View ID="ViewError" runat="server">
            <p>No quedan huecos libres en este equipo</p>
            <asp:Button ID="CmdErrorOk" runat="server" Text="Aceptar" />
        </asp:View>
        <asp:View ID="ViewDias" runat="server">
            <uc:CtrCheck ID="CrtCheck0" runat="server" Text="Lunes" />
            <uc:CtrCheck ID="CrtCheck1" runat="server" Text="Martes" />
            <uc:CtrCheck ID="CrtCheck2" runat="server" Text="Miercoles" />
            <uc:CtrCheck ID="CrtCheck3" runat="server" Text="Jueves" />
            <uc:CtrCheck ID="CrtCheck4" runat="server" Text="Viernes" />
            <uc:CtrCheck ID="CrtCheck5" runat="server" Text="Sabado" />
            <uc:CtrCheck ID="CrtCheck6" runat="server" Text="Domingo" />
            <uc:CtrCheck ID="CrtCheck7" runat="server" Text="Dia especial 1" />
            <uc:CtrCheck ID="CrtCheck8" runat="server" Text="Dia especial 2" />
            <asp:Button ID="CmdGuardarTodo" runat="server" Text="Guardar" /> <asp:Button ID="CmdCancelarTodo" runat="server" Text="Cancelar" />
        </asp:View>
    </asp:MultiView>
</asp:Content>
