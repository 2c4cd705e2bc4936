Option Strict On
Option Explicit On


Partial Public Class Scene1

    '''<summary>
    '''Control LblTitle declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LblTitle As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Panel declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Panel As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''Control Circuito_Value1 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value1 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value2 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value2 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value3 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value3 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value4 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value4 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value5 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value5 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value6 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value6 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value7 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value7 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value8 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value8 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value9 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value9 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value10 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value10 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value11 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value11 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value12 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value12 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value13 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value13 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value14 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value14 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value15 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value15 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value16 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value16 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value17 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value17 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value18 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value18 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value19 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value19 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value20 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value20 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value21 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value21 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value22 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value22 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value23 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value23 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value24 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value24 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value25 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value25 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value26 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value26 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value27 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value27 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value28 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value28 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value29 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value29 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control Circuito_Value30 declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Circuito_Value30 As Global.WebApp.Circuito_Value

    '''<summary>
    '''Control CmdGuardar declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CmdGuardar As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdCancelar declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CmdCancelar As Global.System.Web.UI.WebControls.Button
End Class
