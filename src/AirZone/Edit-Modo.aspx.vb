Imports System.Web.UI
Imports ExControlLib

''' <summary>
''' Page that edits bits 8 to 11 of the zone's first register (index Zona * 256) through a
''' five-entry dropdown.
''' </summary>
Public Class Edit_Modo
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Zone number 0 to 255. Fields are not kept between requests, so Page_Load sets it again: from
    ''' the query string on first load and from ViewState on postback.
    ''' </summary>
    Private Zona As Integer


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' A negative account state sends the user to the information page with two fixed titles in
        ' the query string.
        If Inst.EstadoCuenta < 0 Then
            Dim Titulo1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Titulo2 As String = "Para-poder-usar-amplie-su-licencia."
            Response.Redirect("~/Setting/Informacion.aspx?t1=" & Titulo1 & "&t2=" & Titulo2)
            Exit Sub
        End If

        If TypeOf Session("Usuario") Is ClsUser Then
            Dim Us = CType(Session("Usuario"), ClsUser)
            ' Users whose Circuitos flag is False go back to the control page.
            If Us.Circuitos = False Then
                Response.Redirect("~/Control/Default.aspx")
            ElseIf Page.IsPostBack = False Then
                Dim obje = Request.QueryString("Id")
                CargarZona(obje)
                UpdateControles()
            Else
                ' On postback the zone comes from ViewState, which UpdateControles wrote. The
                ' dropdown is not refilled, so the user's choice reaches CmdSave_Click.
                Dim obje = ViewState("Zona")
                CargarZona(obje)
            End If
        Else
            Response.Redirect("~/Default.aspx")
        End If
    End Sub


    Private Sub CargarZona(obje As Object)
        ' Response.Redirect with one argument ends the request, so a missing value never reaches
        ' the numeric checks.
        If IsNothing(obje) Then
            Response.Redirect("~/AirZone/Default.aspx")
        End If
        ' Accepts numbers that round into 0 to 255. "3.4" gives zone 3, while "255.6" rounds to
        ' 256 and is rejected.
        If IsNumeric(obje) AndAlso Math.Round(CDbl(obje)) >= 0 AndAlso Math.Round(CDbl(obje)) <= Byte.MaxValue Then
            Zona = CType(obje, Integer)
        Else
            Response.Redirect("~/AirZone/Default.aspx")
        End If
    End Sub

    Private Sub UpdateControles()

        ViewState("Zona") = Zona

        ' Zone 2 reads register 512. The binary text is padded to 16 characters and read from the
        ' left, so for values that fit in 16 bits index 7 is bit 8 and index 4 is bit 11.
        Dim RS = Convert.ToString(InstAirZone.Registros(Zona * 256), 2).PadLeft(16, "0")
        Dim Resultado As Integer = 0

        ' Bits 8, 9, 10 and 11 weigh 1, 2, 4 and 8. A register of 768 has bits 8 and 9 set, so it
        ' gives 3 and selects entry 1.
        If RS(7) = "1" Then Resultado = 1
        If RS(6) = "1" Then Resultado += 2
        If RS(5) = "1" Then Resultado += 4
        If RS(4) = "1" Then Resultado += 8

        ' Only these five bit patterns pick an entry; any other pattern leaves the dropdown on its
        ' default selection.
        Select Case Resultado
            Case 0
                DrpValor.SelectedIndex = 0
            Case 3
                DrpValor.SelectedIndex = 1
            Case 5
                DrpValor.SelectedIndex = 2
            Case 6
                DrpValor.SelectedIndex = 3
            Case 9
                DrpValor.SelectedIndex = 4
        End Select
    End Sub
    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)
    End Sub

    ''' <summary>
    ''' Reads the register again, changes only bits 8 to 11 and writes the whole value back, so the
    ''' other bits keep their current state.
    ''' </summary>
    Private Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        Dim Registro As Integer = Zona * 256
        Dim Valor As Integer = InstAirZone.Registros(Registro)
        Dim Rs = Convert.ToString(Valor, 2).PadLeft(16, "0")

        Dim sb As New System.Text.StringBuilder(Rs)

        ' Mirrors UpdateControles: entry 1 sets bits 8 and 9, entry 2 bits 8 and 10, entry 3 bits
        ' 9 and 10, and entry 4 bits 8 and 11. Starting from 0, entry 2 gives 0000010100000000,
        ' which is 1280.
        Select Case DrpValor.SelectedIndex
            Case 0
                sb(7) = "0"
                sb(6) = "0"
                sb(5) = "0"
                sb(4) = "0"
            Case 1
                sb(7) = "1"
                sb(6) = "1"
                sb(5) = "0"
                sb(4) = "0"
            Case 2
                sb(7) = "1"
                sb(6) = "0"
                sb(5) = "1"
                sb(4) = "0"
            Case 3
                sb(7) = "0"
                sb(6) = "1"
                sb(5) = "1"
                sb(4) = "0"
            Case 4
                sb(7) = "1"
                sb(6) = "0"
                sb(5) = "0"
                sb(4) = "1"
        End Select
        Valor = Convert.ToInt32(sb.ToString, 2)
        InstAirZone.WriteModbus(1, 6, Registro, Valor)
        Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)
    End Sub

End Class
