Option Strict On
Option Explicit On

Partial Public Class Alarmas

    '''<summary>
    '''Up control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Up As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''Cmd control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Cmd As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''LblNombre control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblNombre As Global.System.Web.UI.WebControls.Literal
End Class
