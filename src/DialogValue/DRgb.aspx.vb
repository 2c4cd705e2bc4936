' An ASP.NET page that lets the user pick a value for one circuit of a scene held in session
' state. Page_Load reads the return address on every request. On the first request only, it reads
' the action and circuit index, keeps them in ViewState so they survive postbacks, and shows the
' circuit's name. Every button handler passes a fixed byte to SetCircuit, which writes it into the
' scene's Values at the stored index and redirects back. The handlers use Ret, which only
' Page_Load sets, so they rely on the page raising Load before the postback click events.
Option Strict Off
Imports ExControlLib

Public Class DRgb
    Inherits System.Web.UI.Page

    Protected WithEvents LblNombre As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Cmd1 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd2 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd3 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd4 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd5 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd6 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd7 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd8 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd9 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd10 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd11 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd12 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd13 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd14 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd15 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd16 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd17 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd18 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd19 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd20 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd21 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd22 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd23 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd24 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd25 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd26 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd27 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd28 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd29 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Cmd30 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents CmdRamdom As Global.System.Web.UI.WebControls.Button
    Protected WithEvents CmdOff As Global.System.Web.UI.WebControls.Button
    Protected WithEvents CmdCancelar As Global.System.Web.UI.WebControls.Button

    ''' <summary>
    ''' Return address taken from Session("PageAnt"). It is refilled on every request, because a
    ''' plain field does not survive between postbacks.
    ''' </summary>
    Private Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Without a return address, the page cannot send the user back, so it leaves for the
        ' control start page. Response.Redirect(url) ends the response, so nothing after it runs.
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If

        ' Query values are read only on the first request; on postbacks SetCircuit takes them from
        ' ViewState instead.
        If Not (Page.IsPostBack) Then
            Dim Act As String = Request.QueryString("act")
            ' Request("id") looks the key up across query string, form, cookies and server
            ' variables, unlike the QueryString lookup just above.
            Dim Index As String = Request("id")

            ViewState("act") = Act
            ViewState("Index") = Index

            ' If either parameter is missing, the user goes straight back to Ret. `Or` evaluates
            ' both tests, which does no harm here.
            If IsNothing(Act) Or IsNothing(Index) Then
                Response.Redirect(Ret)
                Exit Sub
            End If

            ' Only the "SceneVal" action is handled. For any other action, the page renders with
            ' an empty name, and a click just redirects to Ret without changing data.
            If Act = "SceneVal" Then
                If IsNothing(Session("EsceneData")) Then
                    Response.Redirect("~/Default.aspx")
                    Exit Sub
                End If

                Dim Escena As SceneData = CType(Session("EsceneData"), SceneData)

                ' The index is checked against the scene's central before it is used to look up
                ' the circuit. CByte throws for text that is not a number in the 0 to 255 range,
                ' so a bad id fails here rather than being redirected.
                If Not (Inst.CircuitExit(Escena.Central, CByte(Index))) Then
                    Response.Redirect("~/Default.aspx")
                    Exit Sub
                End If

                Dim i As ClsCircuito = Inst.Centrales(Escena.Central).Circuitos(CInt(Index))
                Dim val = Escena.Values(CInt(Index))

                ' Shows which circuit is being set, so the user knows what the buttons will
                ' change.
                LblNombre.Text = i.Nombre

                Dim d = Inst.Centrales(Escena.Central).Circuitos(CInt(Index))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves the scene untouched and returns to the calling page.
    ''' </summary>
    Protected Sub CmdCancelar_Click(sender As Object, e As EventArgs) Handles CmdCancelar.Click
        Response.Redirect(Ret)
    End Sub

    ''' <summary>
    ''' Stores the chosen value for the circuit picked on the first load. If ViewState has lost the
    ''' action, the page cannot know which circuit to set, so the user is sent to the start page.
    ''' </summary>
    Private Sub SetCircuit(ByVal val As Byte)
        If IsNothing(ViewState("act")) Then
            Response.Redirect("~/Default.aspx")
            Exit Sub
        End If

        Dim Act As String = CStr(ViewState("act"))
        ' On the first load the page redirected away unless an index was present, so on a postback
        ' this holds the index that was validated then.
        Dim Index As Integer = CInt(ViewState("Index"))

        If Act = "SceneVal" Then
            If IsNothing(Session("EsceneData")) Then
                Response.Redirect("~/Default.aspx")
            Else
                ' The value is written into the Values of the scene object kept in session, at the
                ' same index used to show the circuit name.
                Dim Escena As SceneData = CType(Session("EsceneData"), SceneData)

                Escena.Values(Index) = val
            End If
        End If

        ' Reached only when no earlier redirect fired. This covers a stored value, as well as an
        ' action other than "SceneVal", which changes nothing.
        Response.Redirect(Ret)
    End Sub

    ''' <summary>
    ''' Sends the fixed code 199 rather than a level in the 0 to 30 range used by the numbered
    ''' buttons.
    ''' </summary>
    Protected Sub CmdRamdom_Click(sender As Object, e As EventArgs) Handles CmdRamdom.Click
        SetCircuit(CByte(199))
    End Sub

    ''' <summary>
    ''' Sends zero, the same path as the numbered buttons, but with the lowest value.
    ''' </summary>
    Protected Sub CmdOff_Click(sender As Object, e As EventArgs) Handles CmdOff.Click
        SetCircuit(CByte(0))
    End Sub

    ''' <summary>
    ''' Each numbered button CmdN passes its own number N, from 1 to 30. Changing a button's value
    ''' only means changing the constant in its handler.
    ''' </summary>
    Private Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        SetCircuit(CByte(1))

    End Sub

    Private Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        SetCircuit(CByte(2))
    End Sub

    Private Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        SetCircuit(CByte(3))
    End Sub

    Private Sub Cmd4_Click(sender As Object, e As EventArgs) Handles Cmd4.Click
        SetCircuit(CByte(4))
    End Sub

    Private Sub Cmd5_Click(sender As Object, e As EventArgs) Handles Cmd5.Click
        SetCircuit(CByte(5))
    End Sub

    Private Sub Cmd6_Click(sender As Object, e As EventArgs) Handles Cmd6.Click
        SetCircuit(CByte(6))
    End Sub

    Private Sub Cmd7_Click(sender As Object, e As EventArgs) Handles Cmd7.Click
        SetCircuit(CByte(7))
    End Sub

    Private Sub Cmd8_Click(sender As Object, e As EventArgs) Handles Cmd8.Click
        SetCircuit(CByte(8))
    End Sub

    Private Sub Cmd9_Click(sender As Object, e As EventArgs) Handles Cmd9.Click
        SetCircuit(CByte(9))
    End Sub

    Private Sub Cmd10_Click(sender As Object, e As EventArgs) Handles Cmd10.Click
        SetCircuit(CByte(10))
    End Sub

    Private Sub Cmd11_Click(sender As Object, e As EventArgs) Handles Cmd11.Click
        SetCircuit(CByte(11))
    End Sub

    Private Sub Cmd12_Click(sender As Object, e As EventArgs) Handles Cmd12.Click
        SetCircuit(CByte(12))
    End Sub

    Private Sub Cmd13_Click(sender As Object, e As EventArgs) Handles Cmd13.Click
        SetCircuit(CByte(13))
    End Sub

    Private Sub Cmd14_Click(sender As Object, e As EventArgs) Handles Cmd14.Click
        SetCircuit(CByte(14))
    End Sub

    Private Sub Cmd15_Click(sender As Object, e As EventArgs) Handles Cmd15.Click
        SetCircuit(CByte(15))
    End Sub

    Private Sub Cmd16_Click(sender As Object, e As EventArgs) Handles Cmd16.Click
        SetCircuit(CByte(16))
    End Sub

    Private Sub Cmd17_Click(sender As Object, e As EventArgs) Handles Cmd17.Click
        SetCircuit(CByte(17))
    End Sub

    Private Sub Cmd18_Click(sender As Object, e As EventArgs) Handles Cmd18.Click
        SetCircuit(CByte(18))
    End Sub

    Private Sub Cmd19_Click(sender As Object, e As EventArgs) Handles Cmd19.Click
        SetCircuit(CByte(19))
    End Sub

    Private Sub Cmd20_Click(sender As Object, e As EventArgs) Handles Cmd20.Click
        SetCircuit(CByte(20))
    End Sub

    Private Sub Cmd21_Click(sender As Object, e As EventArgs) Handles Cmd21.Click
        SetCircuit(CByte(21))
    End Sub

    Private Sub Cmd22_Click(sender As Object, e As EventArgs) Handles Cmd22.Click
        SetCircuit(CByte(22))
    End Sub

    Private Sub Cmd23_Click(sender As Object, e As EventArgs) Handles Cmd23.Click
        SetCircuit(CByte(23))
    End Sub

    Private Sub Cmd24_Click(sender As Object, e As EventArgs) Handles Cmd24.Click
        SetCircuit(CByte(24))
    End Sub

    Private Sub Cmd25_Click(sender As Object, e As EventArgs) Handles Cmd25.Click
        SetCircuit(CByte(25))
    End Sub

    Private Sub Cmd26_Click(sender As Object, e As EventArgs) Handles Cmd26.Click
        SetCircuit(CByte(26))
    End Sub

    Private Sub Cmd27_Click(sender As Object, e As EventArgs) Handles Cmd27.Click
        SetCircuit(CByte(27))
    End Sub

    Private Sub Cmd28_Click(sender As Object, e As EventArgs) Handles Cmd28.Click
        SetCircuit(CByte(28))
    End Sub

    Private Sub Cmd29_Click(sender As Object, e As EventArgs) Handles Cmd29.Click
        SetCircuit(CByte(29))
    End Sub

    Private Sub Cmd30_Click(sender As Object, e As EventArgs) Handles Cmd30.Click
        ' Highest numbered level. Adding a level needs a new button field, a handler like this
        ' one, and a matching control in the page markup.
        SetCircuit(CByte(30))
    End Sub

End Class
