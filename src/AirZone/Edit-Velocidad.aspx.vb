Option Strict On
Option Explicit On
Imports System.Text
Imports System.Web
Imports System.Web.UI
Imports ExControlLib
''' <summary>
''' Page that edits bits 3 and 4 of the zone's first register (index Zona * 256) through a
''' four-entry dropdown.
''' </summary>
Public Class Edit_Velocidad
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Zone 0 to 255, set again on each request by CargarZona.
    ''' </summary>
    Dim Zona As Integer

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Inst.EstadoCuenta < 0 Then
            Dim Ltext1 As String = "Su-cuenta-no-permite-AirZone."
            Dim Ltext2 As String = "Para-poder-usar-amplie-su-licencia."
            HttpContext.Current.Response.Redirect("~/Setting/Informacion.aspx?t1=" & Ltext1 & "&t2=" & Ltext2)
            Return
        End If

        Dim ob As Object
        If TypeOf (Session("Usuario")) Is ClsUser Then
            If Not CType(Session("Usuario"), ClsUser).Circuitos Then
                HttpContext.Current.Response.Redirect("~/Control/Default.aspx")
                Return
            End If
        Else
            HttpContext.Current.Response.Redirect("~/Default.aspx")
            Return
        End If
        ' First load takes the zone from the query string and fills the dropdown. Postbacks take
        ' the zone from ViewState and keep the posted dropdown choice for CmdSave_Click.
        If Not Page.IsPostBack Then
            ob = Request.QueryString("Id")
            CargarZona(ob)
            UpdateControles()
        Else
            'Cargo Los Parametros Grabados en la ViewState
            ob = ViewState("Zona")
            CargarZona(ob)
        End If
    End Sub

    Private Sub CargarZona(ob As Object)
        If IsNothing(ob) Then
            HttpContext.Current.Response.Redirect("~/AirZone/Default.aspx")
            Return
        Else
            ' Numbers that round into 0 to 255 are accepted; anything else goes to the AirZone
            ' list.
            If IsNumeric(ob) AndAlso Math.Round(CDbl(ob)) >= 0 AndAlso Math.Round(CDbl(ob)) <= Byte.MaxValue Then
                Zona = CType(ob, Integer)
            Else
                HttpContext.Current.Response.Redirect("~/AirZone/Default.aspx")
            End If
        End If
    End Sub

    Private Sub UpdateControles()

        ViewState("Zona") = Zona
        Dim valor As Integer = InstAirZone.Registros((Zona * 256))
        ' Padded to 16 characters and read from the left, so for values that fit in 16 bits
        ' character 12 is bit 3 and character 11 is bit 4.
        Dim st2 As String = Convert.ToString(valor, 2).PadLeft(16, "0"c)
        Dim Index As Integer = 0
        ' Index is bit 3 plus 2 times bit 4, so a register of 24 (both bits set) selects entry 3.
        ' All four combinations can occur, so the dropdown needs four entries.
        If st2.Chars(12) = "1" Then Index = 1
        If st2.Chars(11) = "1" Then Index += 2
        DrpValor.SelectedIndex = Index

    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click

        HttpContext.Current.Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)

    End Sub

    ''' <summary>
    ''' Only characters 11 and 12 change, and the other bits are written back as read. Entry 1 on a
    ''' register of 0 sets bit 3 and writes 8.
    ''' </summary>
    Private Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click

        Dim almaceno As Integer = Zona * 256
        Dim intval As Integer = InstAirZone.Registros(almaceno)
        Dim st2 As String = Convert.ToString(intval, 2).PadLeft(16, "0"c)
        Dim sb As New StringBuilder(st2)

        Select Case DrpValor.SelectedIndex
            Case Is = 0
                sb(12) = "0"c
                sb(11) = "0"c
            Case Is = 1
                sb(12) = "1"c
                sb(11) = "0"c
            Case Is = 2
                sb(12) = "0"c
                sb(11) = "1"c
            Case Is = 3
                sb(12) = "1"c
                sb(11) = "1"c
        End Select

        intval = Convert.ToInt32(sb.ToString, 2)
        InstAirZone.WriteModbus(1, 6, almaceno, intval)

        HttpContext.Current.Response.Redirect("~/AirZone/Zona.aspx?Id=" & Zona.ToString)
    End Sub
End Class
