Option Strict On
Option Explicit On

Partial Public Class CtrDataTime

    '''<summary>
    '''Control Img.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Img As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Control Lbl.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Lbl As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Cmd.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd As Global.System.Web.UI.WebControls.ImageButton
End Class
