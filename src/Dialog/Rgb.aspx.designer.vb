Option Strict On
Option Explicit On


Partial Public Class Rgb

    '''<summary>
    '''Control LblNombre.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents LblNombre As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Cmd1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd1 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd2.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd2 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd3.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd3 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd4.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd4 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd5.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd5 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd6.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd6 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd7.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd7 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd8.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd8 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd9.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd9 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd10.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd10 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd11.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd11 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd12.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd12 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd13.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd13 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd14.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd14 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd15.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd15 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd16.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd16 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd17.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd17 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd18.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd18 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd19.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd19 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd20.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd20 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd21.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd21 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd22.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd22 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd23.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd23 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd24.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd24 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd25.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd25 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd26.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd26 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd27.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd27 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd28.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd28 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd29.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd29 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control Cmd30.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd30 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdRamdom.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdRamdom As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdOff.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdOff As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdCancelar.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdCancelar As Global.System.Web.UI.WebControls.Button
End Class
