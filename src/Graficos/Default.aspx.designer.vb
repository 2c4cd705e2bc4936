Option Strict On
Option Explicit On


Partial Public Class _Default2
    
    '''<summary>
    '''DrpCentrales control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpCentrales As Global.System.Web.UI.WebControls.DropDownList
    
    '''<summary>
    '''DrpTipos control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DrpTipos As Global.System.Web.UI.WebControls.DropDownList
    
    '''<summary>
    '''PanSensors control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PanSensors As Global.System.Web.UI.WebControls.Panel
    
    '''<summary>
    '''SensorSelect1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect1 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect2 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect3 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect4 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect5 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect6 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect7 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect8 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect9 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect10 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect11 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect12 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect13 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect14 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect15 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect16 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect17 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect18 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect19 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect20 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect21 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect22 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect23 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect24 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect25 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect26 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect27 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect28 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect29 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect30 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect31 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect32 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect33 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect34 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect35 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect36 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect37 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect38 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect39 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect40 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect41 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect42 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect43 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect44 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect45 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect46 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect47 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect48 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect49 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect50 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect51 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect52 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect53 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect54 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect55 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect56 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect57 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect58 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect59 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect60 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect61 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect62 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect63 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect64 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect65 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect66 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect67 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect68 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect69 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect70 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect71 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect72 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect73 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect74 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect75 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect76 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect77 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect78 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect79 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect80 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect81 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect82 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect83 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect84 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect85 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect86 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect87 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect88 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect89 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect90 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect91 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect92 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect93 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect94 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect95 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect96 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect97 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect98 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect99 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''SensorSelect100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SensorSelect100 As Global.WebApp.SensorSelect
    
    '''<summary>
    '''CmdNext control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CmdNext As Global.System.Web.UI.WebControls.Button
End Class
