Option Strict On
Option Explicit On


Partial Public Class FrmEnergy3

    '''<summary>
    '''Control MultiView1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents MultiView1 As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''Control View1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents View1 As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''Control CldIni.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CldIni As Global.System.Web.UI.WebControls.Calendar

    '''<summary>
    '''Control Cmd1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd1 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control View2.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents View2 As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''Control CldFin.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents CldFin As Global.System.Web.UI.WebControls.Calendar

    '''<summary>
    '''Control Cmd2.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd2 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control View3.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents View3 As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''Control GraficoSelectEnergy1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy1 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy2.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy2 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy3.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy3 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy4.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy4 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy5.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy5 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy6.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy6 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy7.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy7 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy8.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy8 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy9.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy9 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy10.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy10 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy11.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy11 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy12.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy12 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy13.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy13 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy14.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy14 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy15.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy15 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy16.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy16 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy17.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy17 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy18.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy18 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy19.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy19 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy20.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy20 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy21.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy21 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy22.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy22 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy23.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy23 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control GraficoSelectEnergy24.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents GraficoSelectEnergy24 As Global.WebApp.GraficoSelectEnergy

    '''<summary>
    '''Control Cmd3.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Cmd3 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Control View4.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents View4 As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''Control Chart1.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents Chart1 As Global.System.Web.UI.DataVisualization.Charting.Chart
End Class
