Option Strict On
Option Explicit On


Partial Public Class AirZone
    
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
    '''LblNombre control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblNombre As Global.System.Web.UI.WebControls.Literal
    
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
    Protected WithEvents LblValue As Global.System.Web.UI.WebControls.Literal
End Class
