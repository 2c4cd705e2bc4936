Imports ExControlLib

Public Class Pan1
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Assigned on every load by casting the page's master, so a master that is not a SiteMaster
    ''' makes the load throw.
    ''' </summary>
    Private web As SiteMaster
    Private Sub Pan1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        web = DirectCast(Master, SiteMaster)

        ' The access checks run only on the first request; postbacks skip them and the redirects
        ' below.
        If Not Page.IsPostBack Then
            ' A missing session user, or one of another type, sends the browser to the control
            ' default page.
            If TypeOf Session("Usuario") Is ClsUser And Not Page.IsPostBack Then
                ' Needs the user's Pantalla1 flag and an EstadoCuenta above 12 (13 passes, 12
                ' redirects); `And` evaluates both sides before combining.
                If CType(Session("Usuario"), ClsUser).Pantalla1 And Inst.EstadoCuenta > 12 Then
                    ' Saves this page's URL with the Inicio anchor in the session for later use.
                    Session("PageAnt") = Request.Url.ToString & "#Inicio"
                Else
                    Response.Redirect("~/Control/Default.aspx")
                End If
            Else
                Response.Redirect("~/Control/Default.aspx")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each helper indexes Inst.Centrales by central, then the named collection by index, and
    ''' returns that item's Valor, with no range check of its own.
    ''' </summary>
    Function CircuitValue(central As Integer, index As Integer) As Integer
        Return Inst.Centrales(central).Circuitos(index).Valor
    End Function
    Function CondicionadoValue(central As Integer, index As Integer) As Boolean
        Return Inst.Centrales(central).Condicionados(index).Valor
    End Function

    Function SetPointValue(central As Integer, index As Integer) As Integer
        Return Inst.Centrales(central).Consignas(index).Valor
    End Function

    Function AlarmaValue(central As Integer, index As Integer) As Byte
        Return Inst.Centrales(central).Alarmas(index).Valor
    End Function

    Function SensorValue(central As Integer, index As Integer) As Double
        Return Inst.Centrales(central).Sensores(index).Valor
    End Function
End Class
