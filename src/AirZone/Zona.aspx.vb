Imports System.Web.UI
Imports ExControlLib

''' <summary>
''' Shows and toggles the state of one AirZone zone, whose registers in InstAirZone.Registros start
''' at the zone number times 256. The zone number comes from the query string on first load and from
''' ViewState on postbacks.
''' </summary>
Public Class Zona
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Zone number. It defaults to 1 and is set again on every load, before any click handler reads
    ''' it.
    ''' </summary>
    Private f As Integer = 1

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A negative account state sends the user to the information page, with both messages
        ' passed in the query string.
        If Inst.EstadoCuenta < 0 Then
            Dim Text1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Text2 As String = "Para-poder-usar-amplie-su-licencia."
            Response.Redirect("~/Setting/Informacion.aspx?t1=" + Text1 + "&t2=" + Text2)
            Exit Sub
        End If

        ' Only a session user of type ClsUser with Circuitos set may stay. Other users go to the
        ' control page, and anyone without such a session user goes to the home page.
        If TypeOf Session("Usuario") Is ClsUser Then
            If Not CType(Session("Usuario"), ClsUser).Circuitos Then
                Response.Redirect("~/Control/Default.aspx")
                Return
            End If
        Else
            Response.Redirect("~/Default.aspx")
            Return
        End If

        If Page.IsPostBack = False Then
            ' CargarZona validates the Id and redirects when it is missing or out of range.
            Dim o As Object = Request.QueryString("Id")
            CargarZona(o)
            LblTitle.Text = "Airzone Nº" & f.ToString

            ' Only zone 1 gets a mode edit link.
            If f = 1 Then
                LnkModo.NavigateUrl = "~/AirZone/Edit-Modo.aspx?Id=1"
            End If

            LnkSleep.NavigateUrl = "~/AirZone/Edit-Sleep.aspx?Id=" & f.ToString
            LnkTemp.NavigateUrl = "~/AirZone/Edit-Setpoint.aspx?Id=" & f.ToString

        Else
            ' On postback the zone comes from the value PreRender saved, so the click handlers
            ' below address the same zone as the rendered page.
            Dim x As Object = Me.ViewState("Zona")
            CargarZona(x)
        End If

    End Sub

    Private Sub CargarZona(ob As Object)

        If IsNothing(ob) Then
            Response.Redirect("~/AirZone/Default.aspx")
        Else

            ' Accepts numbers whose rounded value lies between 0 and 255, which keeps the register
            ' base f * 256 at or below 65280. For Id=3 the base is 768.
            If IsNumeric(ob) AndAlso Math.Round(CDbl(ob)) >= 0 AndAlso Math.Round(CDbl(ob)) <= Byte.MaxValue Then
                f = CType(ob, Integer)
            Else
                Response.Redirect("~/AirZone/Default.aspx")
            End If
        End If

    End Sub

    Private Sub Zona_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        Dim R As Integer = 0
        ' Polls once a second. After nine sleeps without a completed cycle R reaches 9 and the
        ' user is sent to the control page, so the wait is about nine seconds.
        While Not InstAirZone.Ciclo_Completo
            Threading.Thread.Sleep(1000)
            R += 1
            If R > 8 Then Response.Redirect("~/Control/Default.aspx") : Exit Sub
        End While

        ' Paint must run before r1, r2 and r3 are overwritten, because it compares the live
        ' registers with the snapshot from the previous request.
        Paint()
        ViewState("Zona") = f.ToString

        Dim Reg As Integer = f * 256
        ' Register base+0 is stored as a 16-character binary string, and base+3 and base+8 are
        ' stored as decimal text.
        ViewState("r1") = Convert.ToString(InstAirZone.Registros(Reg), 2).PadLeft(16, "0")
        ViewState("r2") = InstAirZone.Registros(Reg + 3).ToString
        ViewState("r3") = InstAirZone.Registros(Reg + 8).ToString
    End Sub

    Private Sub Paint()

        Dim R As Object = Me.ViewState("r1")
        Dim Z As String = Convert.ToString(InstAirZone.Registros(f * 256), 2).PadLeft(16, "0")
        ' A string of 2s never matches a binary string, so when there is no snapshot every bit
        ' group counts as changed.
        Dim xx As String = "2222222222222222"

        If Not IsNothing(R) Then
            xx = R.ToString
        End If

        ' Everything below, setpoint and temperature included, is refreshed only when the status
        ' word differs from the snapshot.
        If Z <> xx Then

            ' Character 14 of the padded string is bit 1 (weight 2) and character 13 is bit 2
            ' (weight 4). For example, the value 6 gives ...0110, so both are set.
            If Z(14) <> xx(14) Then
                If Z(14) = "1" Then CmdManual.ImageUrl = "~/Img/AddHorario.png" Else CmdManual.ImageUrl = "~/Img/button-gray.png"
                UpManual.Update()
            End If
            If Z(13) <> xx(13) Then
                If Z(13) = "1" Then CmdMarcha.ImageUrl = "~/Img/on.png" Else CmdMarcha.ImageUrl = "~/Img/off.png"
                UpMarcha.Update()
            End If

            If Z(12) <> xx(12) Or Z(11) <> xx(11) Then
                Dim TempR As Integer = 0
                If Z(12) = "1" Then TempR = 1
                If Z(11) = "1" Then TempR += 2

                ' Character 12 adds 1 and character 11 adds 2. With only character 12 set, TempR
                ' is 1, which shows Velocidad Baja.
                Select Case TempR
                    Case 0 : LblVelocidad.Text = "Velocidad Automática"
                    Case 1 : LblVelocidad.Text = "Velocidad Baja"
                    Case 2 : LblVelocidad.Text = "Velocidad Media"
                    Case 3 : LblVelocidad.Text = "Velocidad Alta"
                End Select
                UpVelocidad.Update()
            End If

            ' Sleep uses character 9 with weight 1 and character 8 with weight 2. Only character 8
            ' set gives 2, which shows Sleep 60.
            If Z(8) <> xx(8) Or Z(9) <> xx(9) Then
                Dim TempR As Integer = 0
                If Z(9) = "1" Then TempR = 1
                If Z(8) = "1" Then TempR += 2
                Select Case TempR
                    Case 0 : LblSleep.Text = "Sleep Off"
                    Case 1 : LblSleep.Text = "Sleep 30"
                    Case 2 : LblSleep.Text = "Sleep 60"
                    Case 3 : LblSleep.Text = "Sleep 90"
                End Select
                UpSleep.Update()
            End If

            'MODO//////////////////////////////////////////////////////////////////////
            If Z(4) <> xx(4) Or Z(7) <> xx(7) Or Z(6) <> xx(6) Or Z(5) <> xx(5) Then
                Dim TempR As Integer = 0
                If Z(7) = "1" Then TempR = 1
                If Z(6) = "1" Then TempR += 2
                If Z(5) = "1" Then TempR += 4
                If Z(4) = "1" Then TempR += 8

                ' Characters 7, 6, 5 and 4 weigh 1, 2, 4 and 8. Setting characters 7 and 4 gives
                ' 9, which shows Frio. Codes without text leave LblModo unchanged, but
                ' UpModo.Update is still called.
                Select Case TempR
                    Case 0 : LblModo.Text = "Modo Stop"
                    Case 3 : LblModo.Text = "Ventilación"
                    Case 5 : LblModo.Text = "Calor"
                    Case 6 : LblModo.Text = "Seco"
                    Case 9 : LblModo.Text = "Frio"

                    Case 1, 2, 4
                End Select

                UpModo.Update()
            End If

            If Z(0) <> xx(0) Then
                If Z(0) = "1" Then CmdProgramaciones.ImageUrl = "~/Img/CheckOn.png" Else CmdProgramaciones.ImageUrl = "~/Img/CheckOff.png"
                UpProgramaciones.Update()
            End If

            ' DRC stays 0 when no snapshot is stored, so a register value of 0 is treated as
            ' unchanged.
            Dim DRC As Integer
            Dim Rt As Object = Me.ViewState("r2")
            If Not IsNothing(Rt) Then
                If IsNumeric(Rt) Then DRC = CType(Rt, Integer)
            End If

            Dim c As Integer = InstAirZone.Registros((f * 256) + 3)
            If DRC <> c Then
                ' The register holds tenths, so 215 is shown as 21.5.
                Dim d As Double = c / 10
                LblConsigna.Text = d.ToString
                UpConsigna.Update()
            End If

            Rt = Me.ViewState("r3")
            If Not IsNothing(Rt) Then
                If IsNumeric(Rt) Then DRC = CType(Rt, Integer)
            End If

            c = InstAirZone.Registros((f * 256) + 8)
            If DRC <> c Then
                Dim d As Double = c / 10
                LblTemp.Text = d.ToString
                UpTemp.Update()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Page_Load has already restored f from ViewState before this handler runs.
    ''' </summary>
    Private Sub CmdManual_Click(sender As Object, e As ImageClickEventArgs) Handles CmdManual.Click
        Dim r As Integer = f * 256
        Dim c As Integer = InstAirZone.Registros(r)
        Dim s As String = Convert.ToString(c, 2).PadLeft(16, "0")
        ' Toggles bit 1 by subtracting 2 when it is set or adding 2 when it is clear, then writes
        ' the whole register back.
        If s(14) = "1" Then
            c -= 2
        Else
            c += 2
        End If

        InstAirZone.WriteModbus(1, 6, r, c)
    End Sub

    Private Sub CmdMarcha_Click(sender As Object, e As ImageClickEventArgs) Handles CmdMarcha.Click
        Dim r As Integer = f * 256
        Dim c As Integer = InstAirZone.Registros(r)
        Dim s As String = Convert.ToString(c, 2).PadLeft(16, "0")
        ' Same toggle for bit 2, using weight 4.
        If s(13) = "1" Then
            c -= 4
        Else
            c += 4
        End If

        InstAirZone.WriteModbus(1, 6, r, c)
    End Sub

    Protected Sub CmdProgramaciones_Click(sender As Object, e As ImageClickEventArgs) Handles CmdProgramaciones.Click
        Dim r As Integer = f * 256
        Dim c As Integer = InstAirZone.Registros(r)
        Dim s As String = Convert.ToString(c, 2).PadLeft(16, "0")
        ' Character 0 is bit 15, so the toggle adds or subtracts 32768.
        If s(0) = "1" Then
            c -= 32768
        Else
            c += 32768
        End If

        InstAirZone.WriteModbus(1, 6, r, c)
    End Sub

End Class
