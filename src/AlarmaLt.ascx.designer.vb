Option Strict On
Option Explicit On

Partial Public Class AlarmaLt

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
End Class
