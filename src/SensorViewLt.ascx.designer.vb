Option Strict On
Option Explicit On


Partial Public Class SensorViewLt

    '''<summary>
    '''ImgTipo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImgTipo As Global.System.Web.UI.WebControls.Image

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
    Protected WithEvents LblValue As Global.System.Web.UI.WebControls.Label
End Class
