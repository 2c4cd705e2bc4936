Option Strict On
Option Explicit On


Partial Public Class GraficoSelectEnergy

    '''<summary>
    '''ChkEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChkEnabled As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Lbl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Lbl As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''DrpGrafico control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpGrafico As Global.System.Web.UI.WebControls.DropDownList
End Class
