Imports System.Web.UI
Imports ExControlLib

Public Class Scene1
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Every exit path, including cancel, save and each failed check, redirects to this scenes list
    ''' page.
    ''' </summary>
    Private Const Ret As String = "~/Setting/Escenas.aspx"
    ''' <summary>
    ''' On the first request this checks the user's circuit permission and then loads the scene into
    ''' the session (or reuses it) before painting. On postbacks it only repaints from the session.
    ''' </summary>
    Private Sub Scene1_Init(sender As Object, e As EventArgs) Handles Me.Init
        If Not Page.IsPostBack Then
            If TypeOf (Session("Usuario")) Is ClsUser And Not Page.IsPostBack Then
                If Not CType(Session("Usuario"), ClsUser).Circuitos Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If

            ' The cached session data is reused only when both the ctr and ide query values match
            ' its central and index; any other scene is read fresh.
            If Not IsNothing(Session("EsceneData")) AndAlso Request.QueryString("ctr") = CStr(DirectCast(Session("EsceneData"), SceneData).Central) AndAlso Request("ide") = CStr(DirectCast(Session("EsceneData"), SceneData).Index) Then
                PaintData()
            Else
                Dim cctr As String = Request.QueryString("ctr")
                Dim cesc As String = Request("ide")
                If IsNothing(cctr) Or IsNothing(cesc) Then
                    Response.Redirect(Ret)
                Else
                    Dim Num As Byte
                    ' Both values must parse as a Byte (0 to 255), so input such as "300" or "abc"
                    ' redirects. The parsed number in Num itself is discarded.
                    If Not Byte.TryParse(cctr, Num) Or Not Byte.TryParse(cesc, Num) Then
                        Response.Redirect(Ret)
                    Else

                        Dim ictr As Integer = CInt(cctr)
                        Dim iesc As Integer = CInt(cesc)

                        If Inst.EscenaExist(CByte(ictr), CByte(iesc)) Then

                            Dim escena As ClsEscena = Inst.Centrales(ictr).Escenas(iesc)
                            LblTitle.Text = escena.Nombre

                            Dim values As Short() = DirectCast(Master, SiteMaster).ReadScene(CByte(ictr), CByte(iesc))

                            ' A read returning fewer than 25 values sends the user back without
                            ' caching anything.
                            If values.Length < 25 Then
                                Response.Redirect(Ret)
                                Exit Sub
                            End If

                            Dim data As New SceneData
                            data.Values = values
                            data.Central = CByte(ictr)
                            data.Index = CByte(iesc)
                            ' Caching here lets postbacks and the save handler work on the same
                            ' values without reading the scene again.
                            Session("EsceneData") = data


                            PaintData()
                        Else
                            Response.Redirect(Ret)
                        End If
                    End If
                End If
            End If
            ' This exit stops a first request from reaching the repaint below, so the page is
            ' painted only once.
            Exit Sub
        End If
        PaintData()
    End Sub

    ''' <summary>
    ''' Pairs the nth Circuito_Value control in Panel, in control order, with the nth circuit of the
    ''' central and the nth cached value.
    ''' </summary>
    Private Sub PaintData()
        If IsNothing(Session("EsceneData")) Then
            Response.Redirect(Ret)
            Exit Sub
        End If

        Dim data As SceneData = DirectCast(Session("EsceneData"), SceneData)

        ' This counter advances only on Circuito_Value controls, so other controls in Panel do not
        ' shift the pairing.
        Dim cont As Byte = 0
        For Each ctrl As Control In Panel.Controls
            If TypeOf ctrl Is Circuito_Value Then
                Dim ctrlcirc As Circuito_Value = DirectCast(ctrl, Circuito_Value)

                ' With 20 circuits and 30 such controls, the last 10 controls are hidden.
                If cont < Inst.Centrales(data.Central).Circuitos.Count Then
                    ctrlcirc.Iniciar(Inst.Centrales(data.Central).Circuitos(cont), CByte(data.Values(cont)))
                    ctrlcirc.Visible = Inst.Centrales(data.Central).Circuitos(cont).Visible
                    cont = CByte(cont + 1)
                Else
                    ctrlcirc.Visible = False
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs after Init, so a user who lacks scene permission is redirected even after the scene has
    ''' been cached.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            If TypeOf (Session("Usuario")) Is ClsUser And Not Page.IsPostBack Then
                If Not CType(Session("Usuario"), ClsUser).Escenas Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If
        End If

    End Sub

    Protected Sub CmdCancelar_Click(sender As Object, e As EventArgs) Handles CmdCancelar.Click
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        If IsNothing(Session("EsceneData")) Then
            Response.Redirect(Ret)
            Exit Sub
        End If

        Dim bind As SiteMaster = DirectCast(Master, SiteMaster)
        ' This is a 30-byte buffer (indices 0 to 29), and any slot beyond the cached values stays
        ' 0.
        Dim values(29) As Byte

        Dim data As SceneData = DirectCast(Session("EsceneData"), SceneData)
        For i As Integer = 0 To data.Values.Count - 1
            ' Each value is written one higher than it was read. For example, a cached 0 is sent
            ' as 1.
            values(i) = CByte(data.Values(i) + 1)
        Next

        bind.WriteScene(data.Central, data.Index, values)
        ' Clearing the session data forces the next visit to read the scene from the master again.
        Session("EsceneData") = Nothing
        Response.Redirect(Ret)
    End Sub

End Class
