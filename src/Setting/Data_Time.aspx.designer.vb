Option Strict On
Option Explicit On


Partial Public Class Data_Time

    '''<summary>
    '''Control Panel.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Panel As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''Control CtrDataTime1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime1 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime2.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime2 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime3.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime3 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime4.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime4 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime5.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime5 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime6.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime6 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime7.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime7 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime8.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime8 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime9.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime9 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime10.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime10 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime11.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime11 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime12.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime12 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime13.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime13 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime14.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime14 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime15.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime15 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime16.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime16 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime17.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime17 As Global.WebApp.CtrDataTime

    '''<summary>
    '''Control CtrDataTime18.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CtrDataTime18 As Global.WebApp.CtrDataTime
End Class
