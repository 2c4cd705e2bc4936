Option Strict On
Option Explicit On


Partial Public Class Menu_Horarios
    
    '''<summary>
    '''LinkEscenas control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkEscenas As Global.WebApp.ListLink
    
    '''<summary>
    '''LinkHorarios control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkHorarios As Global.WebApp.ListLink
    
    '''<summary>
    '''LinkEnableHor control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkEnableHor As Global.WebApp.ListLink
    
    '''<summary>
    '''LikDiasEspe control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LikDiasEspe As Global.WebApp.ListLink
    
    '''<summary>
    '''LikDiasEspe2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LikDiasEspe2 As Global.WebApp.ListLink
    
    '''<summary>
    '''ListLink1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink1 As Global.WebApp.ListLink
    
    '''<summary>
    '''LstDeleteHorario control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LstDeleteHorario As Global.WebApp.[List]
    
    '''<summary>
    '''LstDeleteEspecial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LstDeleteEspecial As Global.WebApp.[List]
End Class
