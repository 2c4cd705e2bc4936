Option Strict On
Option Explicit On


Partial Public Class Seleccion_dias

    '''<summary>
    '''Control LinkLink0 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkLink0 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink1 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink1 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink2 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink2 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink3 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink3 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink4 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink4 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink5 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink5 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink6 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink6 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink7 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink7 As Global.WebApp.ListLink

    '''<summary>
    '''Control ListLink8 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ListLink8 As Global.WebApp.ListLink
End Class
