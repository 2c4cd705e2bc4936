' Shows one circuit's level and sends a new one, then returns to the page held in
' Session("PageAnt"). Page_Load sets Ret on every request. On the first load only, it validates
' the query values, keeps them in ViewState and shows the level. The buttons all go through
' SetCircuit, which reads that ViewState back.
Imports System.Web.UI

Public Class Barra
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Set on every request, including postbacks, because Page_Load runs before the click handlers
    ''' that redirect to it.
    ''' </summary>
    Dim Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If

        If Not Page.IsPostBack Then

            Dim Central As String = Request.QueryString("ct")
            Dim Id_string As String = Request("id")

            If IsNothing(Central) Or IsNothing(Id_string) Then
                Response.Redirect(Ret)
                Exit Sub
            Else


                ' Both must fit the Byte range 0 to 255 so the later CByte calls cannot overflow.
                If Not IsNumeric(Central) OrElse Not IsNumeric(Id_string) OrElse CDbl(Central) < 0 OrElse CDbl(Central) > 255 OrElse CDbl(Id_string) < 0 OrElse CDbl(Id_string) > 255 Then
                    Response.Redirect(Ret)
                    Exit Sub
                End If

                ' Query values exist only on the first request, so ViewState carries them to the
                ' button postbacks.
                ViewState("Central") = Central
                ViewState("Index") = Id_string

                If ExControlLib.Inst.CircuitExit(CByte(Central), CByte(Id_string)) Then

                    With ExControlLib.Inst.Centrales(CInt(Central)).Circuitos(CInt(Id_string))

                        LblNombre.Text = .Nombre & "  " & .ValueText

                        If .Valor > 100 Or .Valor < 0 Then
                            TxtValue.Text = CStr(0)
                        Else
                            ' Shown inverted, so a stored level of 30 appears as 70; levels
                            ' outside 0 to 100 show 0.
                            TxtValue.Text = CStr(100 - .Valor)
                        End If

                    End With
                Else
                    Response.Redirect(Ret)
                    Exit Sub
                End If
            End If

        End If

    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub


    Private Sub SetCircuit(ByVal val As Byte)
        ' ViewState holds strings, so each is converted to Integer and then to Byte.
        ExControlLib.Inst.SetCircuit(val, CByte(CInt(ViewState.Item("Central"))), CByte(CInt(ViewState.Item("Index"))))
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdUp_Click(sender As Object, e As ImageClickEventArgs) Handles CmdUp.Click
        SetCircuit(100)
    End Sub

    Protected Sub CmdDown_Click(sender As Object, e As ImageClickEventArgs) Handles CmdDown.Click
        SetCircuit(0)
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        ' Converted back by the same inversion, so slider 70 sets level 30. Non-numeric text or a
        ' value outside 0 to 100 sends nothing and leaves the page open.
        If IsNumeric(TxtValue.Text) AndAlso CDbl(TxtValue.Text) >= 0 AndAlso CDbl(TxtValue.Text) <= 100 Then SetCircuit(CByte(100 - CInt(TxtValue.Text)))
    End Sub

End Class
