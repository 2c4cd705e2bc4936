' Shows a dropdown of activation levels for one circuit of one central and writes the chosen level
' back through ExControlLib.Inst. On first load the central and circuit indexes come from the
' request, must both parse as bytes, and are kept in ViewState; the circuit type then decides how
' many levels CargaValores lists. Both buttons return to the page stored in Session("PageAnt").
Imports ExControlLib
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class tercios
    Inherits System.Web.UI.Page
    Private Ret As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If IsNothing(Session("PageAnt")) Then
            Response.Redirect("~/Control/Default.aspx")
        Else
            ' Ret is read again on every request, postbacks included, so both button handlers
            ' depend on this assignment.
            Ret = CStr(Session("PageAnt"))
        End If

        If Not Page.IsPostBack Then

            Dim Central = Request.QueryString("ct")
            Dim Index = Request("id")


            If IsNothing(Central) Or IsNothing(Index) Then
                Response.Redirect(Ret)
                Exit Sub
            End If


            Dim Num As Byte
            ' Each value must fit a Byte (0 to 255); "300" or "-1" fails and sends the user back.
            ' Num is only a throwaway output.
            If Not Byte.TryParse(Central, Num) Or Not Byte.TryParse(Index, Num) Then
                Response.Redirect(Ret)
                Exit Sub
            End If

            ' Kept as strings so the save postback, which skips this block, can still address the
            ' same circuit.
            ViewState("Central") = Central
            ViewState("Index") = Index

            If ExControlLib.Inst.CircuitExit(CByte(Central), CByte(Index)) Then
                With ExControlLib.Inst.Centrales(CInt(Central)).Circuitos(CInt(Index))
                    LblNombre.Text = .Nombre
                    Select Case .Tipo
                        Case ClsCircuito.TiposCircuitos.Alumbrado
                            ' CargaValores(3) gives DESACTIVAR, ACTIVAR 1/3, 2/3 and 3/3, so each
                            ' item's index equals its level.
                            CargaValores(3)
                        Case ClsCircuito.TiposCircuitos.Temporizado
                            CargaValores(2)
                        Case ClsCircuito.TiposCircuitos.Tercios
                            CargaValores(3)
                        Case Else
                            Response.Redirect(Ret)
                            Exit Sub
                    End Select
                    ' A stored value outside the list leaves the first item selected.
                    If .Valor < DrpValor.Items.Count Then
                        DrpValor.SelectedIndex = CInt(.Valor)
                    End If

                End With
            Else
                Response.Redirect(Ret)
            End If
        End If

    End Sub
    Private Sub CargaValores(ByVal Number As Integer)
        DrpValor.Items.Clear()
        DrpValor.Items.Add("DESACTIVAR")
        For X As Integer = 1 To Number
            DrpValor.Items.Add("ACTIVAR " & X.ToString & "/" & Number.ToString)
        Next
    End Sub
    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        ' The selected index is the level written, with 0 meaning deactivate.
        ExControlLib.Inst.SetCircuit(CByte(DrpValor.SelectedIndex), CByte(CInt(ViewState("Central"))), CByte(CInt(ViewState("Index"))))
        Response.Redirect(Ret)
    End Sub

    Protected Sub CmdBack_Click(sender As Object, e As ImageClickEventArgs) Handles CmdBack.Click
        Response.Redirect(Ret)
    End Sub
End Class
