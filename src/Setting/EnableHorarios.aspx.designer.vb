Partial Public Class EnableHorarios

    '''<summary>
    '''CmdSave control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CmdSave As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''DrpCentrales control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpCentrales As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''DrpSistemas control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpSistemas As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Pan control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Pan As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''CrtCheck control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck1 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck2 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck3 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck4 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck5 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck6 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck7 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck8 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck9 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck10 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck11 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck12 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck13 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck14 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck15 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck16 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck17 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck18 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck19 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck20 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck21 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck22 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck23 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck24 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck25 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck26 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck27 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck28 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck29 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck30 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck31 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck32 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck33 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck34 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck35 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck36 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck37 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck38 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck39 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck40 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck41 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck42 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck43 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck44 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck45 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck46 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck47 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck48 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck49 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck50 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck51 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck52 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck53 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck54 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck55 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck56 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck57 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck58 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck59 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck60 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck61 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck62 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck63 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck64 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck65 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck66 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck67 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck68 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck69 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck70 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck71 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck72 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck73 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck74 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck75 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck76 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck77 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck78 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck79 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck80 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck81 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck82 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck83 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck84 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck85 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck86 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck87 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck88 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck89 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck90 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck91 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck92 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck93 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck94 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck95 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck96 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck97 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck98 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck99 As Global.WebApp.CrtCheck

    '''<summary>
    '''CrtCheck100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CrtCheck100 As Global.WebApp.CrtCheck
End Class
