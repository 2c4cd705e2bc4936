Option Strict On
Option Explicit On


Partial Public Class SensorView

    '''<summary>
    '''ImgTipo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImgTipo As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''LblNombre control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblNombre As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Up control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Up As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''LblValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblValue As Global.System.Web.UI.WebControls.Literal
End Class
