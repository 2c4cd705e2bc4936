Imports System.Web.UI
Imports ExControlLib

Public Class Edit_Setpoint
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Zone 0 to 255, set again on every request from the query string or from ViewState.
    ''' </summary>
    Private Zona As Integer


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The Else nesting keeps the session and zone checks from running once the account check
        ' has redirected.
        If Inst.EstadoCuenta < 0 Then
            Dim Titulo1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Titulo2 As String = "Para-poder-usar-amplie-su-licencia."
            Response.Redirect("~/Setting/Informacion.aspx?t1=" & Titulo1 & "&t2=" & Titulo2)
        Else
            If TypeOf Session("Usuario") Is ClsUser Then
                Dim Us = CType(Session("Usuario"), ClsUser)
                If Us.Circuitos = False Then
                    Response.Redirect("~/Control/Default.aspx")
                ElseIf Page.IsPostBack = False Then
                    Dim id = Request.QueryString("Id")
                    CargarZona(id)
                    UpdateControles()
                Else
                    Dim obje = ViewState("Zona")
                    CargarZona(obje)
                End If
            Else
                Response.Redirect("~/Default.aspx")
            End If
        End If

    End Sub

    Public Sub UpdateControles()

        ' The setpoint sits three registers after the zone's base (zone 1 reads register 259) and
        ' is kept in tenths: 215 shows as 21.5, turned into text with the current culture.
        Dim value As Double = InstAirZone.Registros(Zona * 256 + 3) / 10
        TxtValor.Text = value
        ' Stored as text; on postback CargarZona still accepts it because IsNumeric passes numeric
        ' strings.
        ViewState("Zona") = Zona.ToString

    End Sub

    ''' <summary>
    ''' Same rule as the other AirZone pages: the value must round into 0 to 255, otherwise the user
    ''' goes to the AirZone list.
    ''' </summary>
    Private Sub CargarZona(obje As Object)
        If IsNothing(obje) Then
            Response.Redirect("~/AirZone/Default.aspx")
        End If

        If IsNumeric(obje) AndAlso Math.Round(CDbl(obje)) >= 0 AndAlso Math.Round(CDbl(obje)) <= Byte.MaxValue Then
            Zona = CType(obje, Integer)
        Else
            Response.Redirect("~/AirZone/Default.aspx")
        End If
    End Sub

    Private Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)
    End Sub

    Private Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click

        Dim REG As Integer = (Zona * 256) + 3
        Dim Valor As Integer
        Dim Sval As String = TxtValor.Text

        Sval = Sval.Replace("ºC", "")
        Sval = Sval.Replace(" ", "")
        Sval = Sval.Replace(".", ",")

        If IsNumeric(Sval) Then
            Dim NV As Double = Convert.ToDouble(Sval)
            If NV > 30 Then
                NV = 30
            End If
            ' CInt rounds halves to even. For 21.37, Valor is 214 and paso is CInt(21.37) * 10 =
            ' 210.
            Valor = CInt(NV * 10)

            Dim paso As Integer = CInt(NV)
            paso = paso * 10

            Dim ResultLoop As Boolean

            ' Raises Valor one tenth at a time until it is 5 below paso, equal to it, or 5 above
            ' it. This rounds Valor up to the next multiple of 5: 214 becomes 215, and 217 with
            ' paso 220 becomes 220. Valor always starts within 5 of paso, so the loop ends.
            Do Until ResultLoop = True
                Dim calculo As Integer = Valor - paso
                If calculo = 5 Or calculo = 0 Or calculo = -5 Then
                    ResultLoop = True
                Else
                    Valor = Valor + 1
                End If
            Loop

            If Valor > 300 Then
                Valor = 300
            End If
            ' Only 18.0 to 30.0 degrees are written. A lower value writes nothing, and the page
            ' stays open with the typed text.
            If Valor >= 180 Then
                InstAirZone.WriteModbus(1, 6, REG, Valor)
                Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)
            End If
        End If
    End Sub

End Class
