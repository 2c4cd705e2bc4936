Option Strict On
Option Explicit On

Partial Public Class Example_Ip

    '''<summary>
    '''Control LblTexto.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents LblTexto As Global.System.Web.UI.WebControls.Literal
End Class
