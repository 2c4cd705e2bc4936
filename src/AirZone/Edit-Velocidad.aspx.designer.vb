Option Strict On
Option Explicit On


Partial Public Class Edit_Velocidad

    '''<summary>
    '''Control DrpValor.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents DrpValor As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control CmdBack.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdBack As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''Control CmdSave.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdSave As Global.System.Web.UI.WebControls.ImageButton
End Class
