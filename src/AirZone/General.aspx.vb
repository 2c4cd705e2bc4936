Option Strict On
Option Explicit On
Imports System.Web
Imports ExControlLib
Public Class General
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Accounts with a negative status are sent to the information page, with the two
        ' hyphenated messages passed as the t1 and t2 query values.
        If Inst.EstadoCuenta < 0 Then
            Dim Ltext1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Ltext2 As String = "Para-poder-usar-amplie-su-licencia."
            HttpContext.Current.Response.Redirect("~/Setting/Informacion.aspx?t1=" & Ltext1 & "&t2=" & Ltext2)
            Return
        End If
        ' Without a ClsUser in session the visitor goes to the site root; a user without Circuitos
        ' goes to the control area.
        If TypeOf (Session("Usuario")) Is ClsUser Then
            Dim myUser As ClsUser = CType(Session("Usuario"), ClsUser)
            If Not myUser.Circuitos Then
                HttpContext.Current.Response.Redirect("~/Control/Default.aspx")
                Return
            End If
        Else
            HttpContext.Current.Response.Redirect("~/Default.aspx")
            Return
        End If
        ' Filled only on first load so a postback keeps the user's choices for the save handler.
        If Not Page.IsPostBack Then
            ' Byte 0 of register 0 holds the mode and byte 1 the speed; on a little-endian
            ' machine, 515 gives mode 3 and speed 2.
            Dim byt As Byte() = System.BitConverter.GetBytes(InstAirZone.Registros(0))
            DrpModo.SelectedValue = byt(0).ToString
            DrpVelocidad.SelectedValue = byt(1).ToString

        End If
    End Sub

    Private Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        Dim modo As Byte = CByte(DrpModo.SelectedValue)
        Dim velocidad As Byte = CByte(DrpVelocidad.SelectedValue)
        ' Packs the bytes back in the same order as Page_Load reads them, with the upper two bytes
        ' zero; mode 3 and speed 2 give 515.
        Dim valor As Integer = BitConverter.ToInt32(New Byte() {modo, velocidad, 0, 0}, 0)
        InstAirZone.WriteModbus(1, 6, 0, valor)
        HttpContext.Current.Response.Redirect("~/AirZone/Default.aspx")
    End Sub
End Class
