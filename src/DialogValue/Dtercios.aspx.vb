' Edits one circuit's entry in the scene data kept in Session("EsceneData"), offering DESACTIVAR
' plus a number of activation steps set by the circuit type. On first load with act "SceneVal",
' Page_Load checks that the circuit exists in the scene's central, fills the list through
' CargaValores and selects the stored value. CmdSave_Click writes the chosen list index into that
' SceneData's Values and returns to the page in Session("PageAnt"). Any other act leaves the list
' unfilled.
Imports System.Web.UI

Public Class Dtercios
    Inherits System.Web.UI.Page

    Dim Ret As String
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            Ret = CStr(Session("PageAnt"))
        End If

        If Not Page.IsPostBack Then

            Dim act As String = Request.QueryString("act")
            Dim Id_string As String = Request("id")

            ' Stored before validation so CmdSave_Click can read act and the circuit index on
            ' postback.
            ViewState("act") = act
            ViewState("Index") = Id_string


            If IsNothing(act) Or IsNothing(Id_string) Then
                Response.Redirect(Ret)
            Else

                If act = "SceneVal" Then
                    If IsNothing(Session("EsceneData")) Then
                        Response.Redirect("~/Default.aspx")
                    Else

                        Dim escenadat As SceneData
                        escenadat = CType(Session("EsceneData"), SceneData)

                        If Not ExControlLib.Inst.CircuitExit(escenadat.Central, CByte(Id_string)) Then
                            Response.Redirect("~/Default.aspx")
                        Else
                            LblNombre.Text = ExControlLib.Inst.Centrales(escenadat.Central).Circuitos(CInt(Id_string)).Nombre


                            With ExControlLib.Inst.Centrales(escenadat.Central).Circuitos(CInt(Id_string))
                                ' The step count depends on the type; any other type returns to
                                ' the previous page instead of showing the list.
                                Select Case .Tipo
                                    Case ExControlLib.ClsCircuito.TiposCircuitos.Interruptor
                                        CargaValores(3)
                                    Case ExControlLib.ClsCircuito.TiposCircuitos.Cortina
                                        CargaValores(2)
                                    Case ExControlLib.ClsCircuito.TiposCircuitos.Persiana
                                        CargaValores(3)
                                    Case Else
                                        Response.Redirect(Ret)
                                        Exit Sub
                                End Select
                            End With


                            ' The stored value is used directly as a list index, so 0 means
                            ' DESACTIVAR and 2 means ACTIVAR 2/N.
                            Dim value As Integer = escenadat.Values(CInt(Id_string))

                            ' A value outside the list, such as 3 for a Cortina with its three
                            ' items, falls back to DESACTIVAR.
                            If value >= 0 And value < DrpValor.Items.Count Then
                                DrpValor.SelectedIndex = value
                            Else
                                DrpValor.SelectedIndex = 0
                            End If

                            With ExControlLib.Inst.Centrales(escenadat.Central).Circuitos(CInt(Id_string))

                            End With


                        End If

                    End If


                End If

            End If

        End If


    End Sub

    ''' <summary>
    ''' Builds Number + 1 items; with 3 the list is DESACTIVAR, ACTIVAR 1/3, ACTIVAR 2/3, ACTIVAR
    ''' 3/3, so an item's index equals its activation step.
    ''' </summary>
    Private Sub CargaValores(ByVal Number As Integer)


        DrpValor.Items.Clear()

        DrpValor.Items.Add("DESACTIVAR")

        For i As Integer = 1 To Number

            DrpValor.Items.Add("ACTIVAR " & i.ToString & "/" & Number.ToString)

        Next


    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click

        If IsNothing(ViewState.Item("act")) Then
            Response.Redirect("~/Default.aspx")
            Exit Sub
        End If

        Dim act As String = CStr(ViewState.Item("act"))
        Dim Id_string As Integer = CInt(ViewState.Item("Index"))

        If act = "SceneVal" Then
            If IsNothing(Session("EsceneData")) Then
                Response.Redirect("~/Default.aspx")
            Else

                Dim escenadat As SceneData
                escenadat = CType(Session("EsceneData"), SceneData)


                ' SelectedIndex is -1 when nothing is selected, and that case is saved as 0.
                If DrpValor.SelectedIndex >= 0 Then
                    escenadat.Values(Id_string) = CShort(DrpValor.SelectedIndex)
                Else
                    escenadat.Values(Id_string) = 0
                End If


            End If

        End If


        ' Reached for every act, so a non-scene act only returns to the previous page.
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub

End Class
