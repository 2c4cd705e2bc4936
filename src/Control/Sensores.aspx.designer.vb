Option Strict On
Option Explicit On


Partial Public Class _Sensores
    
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
    '''Alarmas1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas1 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas2 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas3 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas4 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas5 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas6 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas7 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas8 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas9 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas10 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas11 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas12 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas13 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas14 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas15 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas16 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas17 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas18 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas19 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas20 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas21 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas22 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas23 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas24 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas25 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas26 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas27 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas28 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas29 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas30 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas31 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas32 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas33 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas34 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas35 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas36 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas37 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas38 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas39 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas40 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas41 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas42 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas43 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas44 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas45 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas46 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas47 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas48 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas49 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas50 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas51 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas52 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas53 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas54 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas55 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas56 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas57 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas58 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas59 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas60 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas61 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas62 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas63 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas64 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas65 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas66 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas67 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas68 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas69 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas70 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas71 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas72 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas73 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas74 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas75 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas76 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas77 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas78 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas79 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas80 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas81 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas82 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas83 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas84 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas85 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas86 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas87 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas88 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas89 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas90 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas91 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas92 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas93 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas94 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas95 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas96 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas97 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas98 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas99 As Global.WebApp.Alarmas
    
    '''<summary>
    '''Alarmas100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Alarmas100 As Global.WebApp.Alarmas
    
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
