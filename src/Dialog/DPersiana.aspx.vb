' Shows one circuit of a central and lets the user drive its value between 0 and 100. Page_Load
' requires a return address in Session("PageAnt"). On first load it also validates the "ct" and
' "id" parameters, stores them in ViewState and fills the two text boxes. Every command handler
' reads those ViewState ids and passes them to Inst, through SetCircuit or StopPersiana. Some
' handlers then redirect to the return address, while others leave the page open.
Imports System.Web.UI
Imports ExControlLib

Public Class DPersiana1
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Return address, which is not kept between requests; Page_Load reloads it from the session on
    ''' every request, postbacks included, before any click handler uses it.
    ''' </summary>
    Dim Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CType(Session("PageAnt"), String)
        End If

        If Me.Page.IsPostBack = False Then 'First time
            Dim Central = Request.QueryString("ct")
            Dim Persiana = Request("id")
            If IsNothing(Central) Or IsNothing(Persiana) Then
                Response.Redirect(Ret)
            Else
                Dim Num As Byte
                ' Both values must parse as a Byte (0 to 255). Num is discarded, and Or evaluates
                ' both tests rather than stopping at the first failure.
                If Not Byte.TryParse(Central, Num) Or Not Byte.TryParse(Persiana, Num) Then
                    Response.Redirect(Ret)
                Else
                    Me.ViewState("Central") = Central
                    Me.ViewState("Index") = Persiana
                    If Inst.CircuitExit(Central, Persiana) Then
                        With Inst.Centrales(Central).Circuitos(Persiana)
                            LblNombre.Text = .Nombre & "  " & .ValueText
                            ' TxtValor holds the stored value and TxtValue its complement, so a
                            ' stored 30 shows as 30 and 70; a value outside 0 to 100 shows as 100
                            ' and 0.
                            If .Valor > 100 Or .Valor < 0 Then
                                TxtValue.Text = 0
                                TxtValor.Text = 100
                            Else
                                TxtValor.Text = .Valor
                                TxtValue.Text = 100 - .Valor
                            End If
                        End With
                    Else
                        Response.Redirect(Ret)
                    End If
                End If
            End If
        End If

    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    ''' <summary>
    ''' Sends val to the circuit whose ids were saved in ViewState on first load; passing Reto as
    ''' False keeps the user on this page instead of returning.
    ''' </summary>
    Private Sub SetCircuit(ByVal val As Byte, Optional ByVal Reto As Boolean = True)
        Inst.SetCircuit(val, CInt(Me.ViewState("Central")), CInt(Me.ViewState("Index")))
        If Reto Then Response.Redirect(Ret)
    End Sub

    Protected Sub CmdUp_Click(sender As Object, e As ImageClickEventArgs) Handles CmdUp.Click
        SetCircuit(100)
    End Sub

    Protected Sub CmdDown_Click(sender As Object, e As ImageClickEventArgs) Handles CmdDown.Click
        SetCircuit(0)
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        If IsNumeric(TxtValue.Text) AndAlso CDbl(TxtValue.Text) >= 0 AndAlso CDbl(TxtValue.Text) <= 100 Then
            ' Converts the slider back to a position: slider 70 sends 30. Values outside 0 to 100
            ' send nothing.
            Dim val As Byte = 100 - CType(TxtValue.Text, Integer)
            SetCircuit(val)
        End If
    End Sub

    Protected Sub CmdUp2_Click(sender As Object, e As EventArgs) Handles CmdUp2.Click
        SetCircuit(100, False)
    End Sub

    Protected Sub CmdDOWN2_Click(sender As Object, e As EventArgs) Handles CmdDOWN2.Click
        SetCircuit(0, False)
    End Sub

    Protected Sub CmdGuardarDirecto_Click(sender As Object, e As EventArgs) Handles CmdGuardarDirecto.Click
        If IsNumeric(TxtValor.Text) Then
            ' A string such as "42.6" is rounded to 43 here, before the range check.
            Dim val As Integer = CType(TxtValor.Text, Integer)
            If val >= 0 And val < 100 Then
                SetCircuit(val)
            End If
        End If
    End Sub

    Protected Sub CmdSTOP2_Click(sender As Object, e As EventArgs) Handles CmdSTOP2.Click
        ' Stops the circuit without redirecting, so the page stays open.
        Inst.StopPersiana(CInt(Me.ViewState("Central")), CInt(Me.ViewState("Index")))
    End Sub

    Protected Sub CmdAtras_Click(sender As Object, e As EventArgs) Handles CmdAtras.Click
        Response.Redirect(Ret)
    End Sub
End Class
