Option Strict On
Option Explicit On


Partial Public Class AirZoneLt
    
    '''<summary>
    '''Link control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Link As Global.System.Web.UI.WebControls.HyperLink
    
    '''<summary>
    '''UpImg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpImg As Global.System.Web.UI.UpdatePanel
    
    '''<summary>
    '''Img control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Img As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''UpValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpValue As Global.System.Web.UI.UpdatePanel
    
    '''<summary>
    '''LblValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblValue As Global.System.Web.UI.WebControls.Label
End Class
