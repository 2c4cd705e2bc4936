Option Strict On
Option Explicit On


Partial Public Class Avanzado

    '''<summary>
    '''Control LblVolumen.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents LblVolumen As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Control CmdPlayPause.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdPlayPause As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdStop.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdStop As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdVol100.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdVol100 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdVol50.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdVol50 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control CmdVol0.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CmdVol0 As Global.System.Web.UI.WebControls.Button
End Class
