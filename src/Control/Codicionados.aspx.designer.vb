Option Strict On
Option Explicit On


Partial Public Class Codicionados

    '''<summary>
    '''DrpCentrales control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpCentrales As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''PanSensors control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PanSensors As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''Condicionado1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado1 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado2 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado3 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado4 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado5 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado6 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado7 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado8 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado9 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado10 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado11 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado12 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado13 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado14 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado15 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado16 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado17 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado18 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado19 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado20 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado21 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado22 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado23 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado24 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado25 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado26 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado27 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado28 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado29 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado30 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado31 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado32 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado33 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado34 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado35 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado36 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado37 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado38 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado39 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado40 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado41 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado42 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado43 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado44 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado45 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado46 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado47 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado48 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado49 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado50 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado51 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado52 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado53 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado54 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado55 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado56 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado57 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado58 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado59 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado60 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado61 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado62 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado63 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado64 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado65 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado66 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado67 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado68 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado69 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado70 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado71 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado72 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado73 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado74 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado75 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado76 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado77 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado78 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado79 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado80 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado81 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado82 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado83 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado84 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado85 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado86 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado87 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado88 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado89 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado90 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado91 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado92 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado93 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado94 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado95 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado96 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado97 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado98 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado99 As Global.WebApp.Condicionado

    '''<summary>
    '''Condicionado100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Condicionado100 As Global.WebApp.Condicionado

    '''<summary>
    '''UpdatePanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''Timer1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
End Class
