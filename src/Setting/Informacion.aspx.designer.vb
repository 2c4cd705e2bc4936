Option Strict On
Option Explicit On


Partial Public Class Informacion

    '''<summary>
    '''Control LblTitle.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents LblTitle As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Control LblText.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents LblText As Global.System.Web.UI.WebControls.Literal
End Class
