Imports System.Web.UI

Public Class Alarma
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Return URL read from Session("PageAnt") on every request, postbacks included, so both
    ''' buttons can redirect to it.
    ''' </summary>
    Dim Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If IsNothing(Session("PageAnt")) Then
            ' With no previous page in session the user is sent to the default control page
            ' instead.
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If

        If Not Page.IsPostBack Then

            Dim Central As String = Request.QueryString("ct")
            Dim Id_string As String = Request("id")


            ' A missing ct or id query value sends the user back without touching any alarm.
            If IsNothing(Central) Or IsNothing(Id_string) Then
                Response.Redirect(Ret)
                Exit Sub
            Else

                Dim Num As Byte
                ' Both values must parse as Byte, so "300" or "-1" is rejected; Num is only a
                ' scratch target for TryParse.
                If Not Byte.TryParse(Central, Num) Or Not Byte.TryParse(Id_string, Num) Then
                    Response.Redirect(Ret)
                    Exit Sub
                End If

                ' Kept in ViewState so CmdSave_Click, which runs on postback, addresses the same
                ' alarm.
                ViewState("Central") = Central
                ViewState("Index") = Id_string


                ' Existence is checked first so the Centrales and Alarmas lookups below only run
                ' for an alarm that ExControlLib reports as present.
                If ExControlLib.Inst.AlarmExist(CByte(Central), CByte(Id_string)) Then
                    With ExControlLib.Inst.Centrales(CInt(Central)).Alarmas(CInt(Id_string))
                        LblNombre.Text = .Nombre

                        ' Only a value of 1 selects item 1; every other value selects item 2, so
                        ' item 0 is never preselected on load.
                        If .Valor = 1 Then
                            DrpValor.SelectedIndex = 1
                        Else
                            DrpValor.SelectedIndex = 2
                        End If

                    End With
                Else
                    Response.Redirect(Ret)
                    Exit Sub
                End If


            End If

        End If
    End Sub

    Private Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

    Private Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click


        Dim Mast As SiteMaster = Master

        ' Index 1 sends 1, and any other index, including 0, sends 2, the same mapping used on
        ' load.
        Dim Enable As Byte = 2
        If DrpValor.SelectedIndex = 1 Then Enable = 1

        ' The strings stored in ViewState on first load are converted back to Byte here.
        Mast.ChangeAlarmaValue(CByte(CInt(ViewState.Item("Central"))), CByte(CInt(ViewState.Item("Index"))), Enable)

        Response.Redirect(Ret)

    End Sub
End Class
