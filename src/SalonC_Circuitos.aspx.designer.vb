Option Strict On
Option Explicit On


Partial Public Class Example_Circuitos

    '''<summary>
    '''Control DrpCircuitos.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents DrpCircuitos As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control TxtValor.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents TxtValor As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control CmdGuardar.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdGuardar As Global.System.Web.UI.WebControls.Button
End Class
