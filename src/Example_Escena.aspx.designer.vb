Option Strict On
Option Explicit On


Partial Public Class Example_Escena

    '''<summary>
    '''Control Img.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Img As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Control DrpCircuitos.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents DrpCircuitos As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control CmdEjecutar.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdEjecutar As Global.System.Web.UI.WebControls.Button
End Class
