Option Strict On
Option Explicit On


Partial Public Class General

    '''<summary>
    '''Control DrpModo.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents DrpModo As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control DrpVelocidad.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents DrpVelocidad As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control CmdGuardar.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdGuardar As Global.System.Web.UI.WebControls.Button
End Class
