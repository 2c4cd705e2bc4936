Option Strict On
Option Explicit On

Partial Public Class Camara1

    '''<summary>
    '''Control CmdFull.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdFull As Global.System.Web.UI.WebControls.Button
End Class
