<%@ Page Title="Usuarios" Language="C#" MasterPageFile="~/SiteMaster.Master" AutoEventWireup="false" CodeBehind="Usuarios.aspx.vb" Inherits="WebApp.Usuarios" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <p>
        <asp:ImageButton ID="CmdNew" runat="server" ImageUrl="~/Img/menu.png" AlternateText="Nuevo usuario" PostBackUrl="~/Setting/NewUser.aspx" /> Nuevo usuario
        <asp:ImageButton ID="CmdSave" runat="server" ImageUrl="~/Img/save.png" AlternateText="Guardar" />
    </p>
    <p><asp:DropDownList ID="DrpUsers" runat="server" AutoPostBack="true" /></p>
    <p>Usuario <asp:TextBox ID="TxtNombre" runat="server" /></p>
    <p>Clave <asp:TextBox ID="TxtKey" runat="server" /></p>
    <h3>Permisos</h3>
    <asp:CheckBox ID="ChkAdminUsers" runat="server" Text="Administrar usuarios" /><br />
    <asp:CheckBox ID="ChkHorarios" runat="server" Text="Horarios" /><br />
    <asp:CheckBox ID="ChkAlarmas" runat="server" Text="Alarmas" /><br />
    <asp:CheckBox ID="ChkEscenas" runat="server" Text="Escenas" /><br />
    <asp:CheckBox ID="ChkCircuito" runat="server" Text="Circuitos" /><br />
    <asp:CheckBox ID="ChkConsignas" runat="server" Text="Consignas" /><br />
    <asp:CheckBox ID="ChkCondicionado" runat="server" Text="Condicionados" /><br />
    <asp:CheckBox ID="ChkFunciones" runat="server" Text="Funciones" /><br />
    <asp:CheckBox ID="ChkComandos" runat="server" Text="Comandos" /><br />
    <asp:CheckBox ID="ChkCredenciales" runat="server" Text="Credenciales" /><br />
    <h3>Pantallas</h3>
    <asp:CheckBox ID="ChkPantalla1" runat="server" Text="Pantalla 1" /><br />
    <asp:CheckBox ID="ChkPantalla2" runat="server" Text="Pantalla 2" /><br />
    <asp:CheckBox ID="ChkPantalla3" runat="server" Text="Pantalla 3" /><br />
    <asp:CheckBox ID="ChkPantalla4" runat="server" Text="Pantalla 4" /><br />
    <asp:CheckBox ID="ChkPantalla5" runat="server" Text="Pantalla 5" /><br />
    <asp:CheckBox ID="ChkPantalla6" runat="server" Text="Pantalla 6" /><br />
    <asp:CheckBox ID="ChkPantalla7" runat="server" Text="Pantalla 7" /><br />
    <asp:CheckBox ID="ChkPantalla8" runat="server" Text="Pantalla 8" /><br />
    <asp:CheckBox ID="ChkPantalla9" runat="server" Text="Pantalla 9" /><br />
    <asp:CheckBox ID="ChkPantalla10" runat="server" Text="Pantalla 10" /><br />
    <h3>Otros permisos</h3>
    <asp:CheckBox ID="CheckBox1" runat="server" Text="1" />
    <asp:CheckBox ID="CheckBox2" runat="server" Text="2" />
    <asp:CheckBox ID="CheckBox3" runat="server" Text="3" />
    <asp:CheckBox ID="CheckBox4" runat="server" Text="4" />
    <asp:CheckBox ID="CheckBox5" runat="server" Text="5" />
    <asp:CheckBox ID="CheckBox6" runat="server" Text="6" />
    <asp:CheckBox ID="CheckBox7" runat="server" Text="7" />
    <asp:CheckBox ID="CheckBox8" runat="server" Text="8" />
    <asp:CheckBox ID="CheckBox9" runat="server" Text="9" />
    <asp:CheckBox ID="CheckBox10" runat="server" Text="10" /><br />
    <asp:CheckBox ID="CheckBox11" runat="server" Text="11" />
    <asp:CheckBox ID="CheckBox12" runat="server" Text="12" />
    <asp:CheckBox ID="CheckBox13" runat="server" Text="13" />
    <asp:CheckBox ID="CheckBox14" runat="server" Text="14" />
    <asp:CheckBox ID="CheckBox15" runat="server" Text="15" />
    <asp:CheckBox ID="CheckBox16" runat="server" Text="16" />
    <asp:CheckBox ID="CheckBox17" runat="server" Text="17" />
    <asp:CheckBox ID="CheckBox18" runat="server" Text="18" />
    <asp:CheckBox ID="CheckBox19" runat="server" Text="19" />
    <asp:CheckBox ID="CheckBox20" runat="server" Text="20" /><br />
    <asp:CheckBox ID="CheckBox21" runat="server" Text="21" />
    <asp:CheckBox ID="CheckBox22" runat="server" Text="22" />
    <asp:CheckBox ID="CheckBox23" runat="server" Text="23" />
    <asp:CheckBox ID="CheckBox24" runat="server" Text="24" />
    <asp:CheckBox ID="CheckBox25" runat="server" Text="25" />
    <asp:CheckBox ID="CheckBox26" runat="server" Text="26" />
    <asp:CheckBox ID="CheckBox27" runat="server" Text="27" />
    <asp:CheckBox ID="CheckBox28" runat="server" Text="28" />
    <asp:CheckBox ID="CheckBox29" runat="server" Text="29" />
    <asp:CheckBox ID="CheckBox30" runat="server" Text="30" /><br />
    <asp:CheckBox ID="CheckBox31" runat="server" Text="31" />
    <asp:CheckBox ID="CheckBox32" runat="server" Text="32" />
    <asp:CheckBox ID="CheckBox33" runat="server" Text="33" />
    <asp:CheckBox ID="CheckBox34" runat="server" Text="34" />
    <asp:CheckBox ID="CheckBox35" runat="server" Text="35" />
    <asp:CheckBox ID="CheckBox36" runat="server" Text="36" />
    <asp:CheckBox ID="CheckBox37" runat="server" Text="37" />
    <asp:CheckBox ID="CheckBox38" runat="server" Text="38" />
    <asp:CheckBox ID="CheckBox39" runat="server" Text="39" />
    <asp:CheckBox ID="CheckBox40" runat="server" Text="40" /><br />
    <asp:CheckBox ID="CheckBox41" runat="server" Text="41" />
    <asp:CheckBox ID="CheckBox42" runat="server" Text="42" />
    <asp:CheckBox ID="CheckBox43" runat="server" Text="43" />
    <asp:CheckBox ID="CheckBox44" runat="server" Text="44" />
    <asp:CheckBox ID="CheckBox45" runat="server" Text="45" />
    <asp:CheckBox ID="CheckBox46" runat="server" Text="46" />
    <asp:CheckBox ID="CheckBox47" runat="server" Text="47" />
    <asp:CheckBox ID="CheckBox48" runat="server" Text="48" />
    <asp:CheckBox ID="CheckBox49" runat="server" Text="49" />
    <asp:CheckBox ID="CheckBox50" runat="server" Text="50" /><br />
    <asp:CheckBox ID="CheckBox51" runat="server" Text="51" />
    <asp:CheckBox ID="CheckBox52" runat="server" Text="52" />
    <asp:CheckBox ID="CheckBox53" runat="server" Text="53" />
    <asp:CheckBox ID="CheckBox54" runat="server" Text="54" />
    <asp:CheckBox ID="CheckBox55" runat="server" Text="55" />
    <asp:CheckBox ID="CheckBox56" runat="server" Text="56" />
    <asp:CheckBox ID="CheckBox57" runat="server" Text="57" />
    <asp:CheckBox ID="CheckBox58" runat="server" Text="58" />
    <asp:CheckBox ID="CheckBox59" runat="server" Text="59" />
    <asp:CheckBox ID="CheckBox60" runat="server" Text="60" /><br />
    <asp:CheckBox ID="CheckBox61" runat="server" Text="61" />
    <asp:CheckBox ID="CheckBox62" runat="server" Text="62" />
    <asp:CheckBox ID="CheckBox63" runat="server" Text="63" />
    <asp:CheckBox ID="CheckBox64" runat="server" Text="64" />
    <asp:CheckBox ID="CheckBox65" runat="server" Text="65" />
    <asp:CheckBox ID="CheckBox66" runat="server" Text="66" />
    <asp:CheckBox ID="CheckBox67" runat="server" Text="67" />
    <asp:CheckBox ID="CheckBox68" runat="server" Text="68" />
    <asp:CheckBox ID="CheckBox69" runat="server" Text="69" />
    <asp:CheckBox ID="CheckBox70" runat="server" Text="70" /><br />
    <asp:CheckBox ID="CheckBox71" runat="server" Text="71" />
    <asp:CheckBox ID="CheckBox72" runat="server" Text="72" />
    <asp:CheckBox ID="CheckBox73" runat="server" Text="73" />
    <asp:CheckBox ID="CheckBox74" runat="server" Text="74" />
    <asp:CheckBox ID="CheckBox75" runat="server" Text="75" />
    <asp:CheckBox ID="CheckBox76" runat="server" Text="76" />
    <asp:CheckBox ID="CheckBox77" runat="server" Text="77" />
    <asp:CheckBox ID="CheckBox78" runat="server" Text="78" />
    <asp:CheckBox ID="CheckBox79" runat="server" Text="79" />
    <asp:CheckBox ID="CheckBox80" runat="server" Text="80" /><br />
    <asp:CheckBox ID="CheckBox81" runat="server" Text="81" />
    <asp:CheckBox ID="CheckBox82" runat="server" Text="82" />
    <asp:CheckBox ID="CheckBox83" runat="server" Text="83" />
    <asp:CheckBox ID="CheckBox84" runat="server" Text="84" />
    <asp:CheckBox ID="CheckBox85" runat="server" Text="85" />
    <asp:CheckBox ID="CheckBox86" runat="server" Text="86" />
    <asp:CheckBox ID="CheckBox87" runat="server" Text="87" />
    <asp:CheckBox ID="CheckBox88" runat="server" Text="88" />
    <asp:CheckBox ID="CheckBox89" runat="server" Text="89" />
    <asp:CheckBox ID="CheckBox90" runat="server" Text="90" /><br />
    <asp:CheckBox ID="CheckBox91" runat="server" Text="91" />
    <asp:CheckBox ID="CheckBox92" runat="server" Text="92" />
    <asp:CheckBox ID="CheckBox93" runat="server" Text="93" />
    <asp:CheckBox ID="CheckBox94" runat="server" Text="94" />
    <asp:CheckBox ID="CheckBox95" runat="server" Text="95" />
    <asp:CheckBox ID="CheckBox96" runat="server" Text="96" />
    <asp:CheckBox ID="CheckBox97" runat="server" Text="97" />
    <asp:CheckBox ID="CheckBox98" runat="server" Text="98" />
    <asp:CheckBox ID="CheckBox99" runat="server" Text="99" />
    <asp:CheckBox ID="CheckBox100" runat="server" Text="100" /><br />
    <p><asp:Button ID="CmdGuardar" runat="server" Text="GUARDAR" /></p>
</asp:Content>
