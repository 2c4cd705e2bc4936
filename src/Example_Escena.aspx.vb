Imports ExControlLib

Public Class Example_Escena
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The list is filled only on the first request, so postbacks keep the user's selection.
        If Not Page.IsPostBack Then
            ' Scene names go in by index, so a dropdown index matches the Escenas index used in
            ' PreRender and on click.
            For i = 0 To Inst.Centrales(0).Escenas.Count - 1
                Dim Esc = Inst.Centrales(0).Escenas(i)
                DrpCircuitos.Items.Add(Esc.Nombre)
                ' Reset on every pass, so the first scene ends up selected.
                DrpCircuitos.SelectedIndex = 0
            Next

        End If
    End Sub

    Private Sub Example_Circuitos_PreRender(ByVal sender As Object, ByVal e As EventArgs) Handles Me.PreRender
        ' PreRender runs after the click handler, so the image always follows the current
        ' selection.
        Dim Esc = Inst.Centrales(0).Escenas(DrpCircuitos.SelectedIndex)
        Img.ImageUrl = Esc.Image
    End Sub

    Protected Sub CmdEjecutar_Click(sender As Object, e As EventArgs) Handles CmdEjecutar.Click
        ' CByte limits the scene index to 0–255; a larger index overflows.
        Inst.SelectScene(0, CByte(DrpCircuitos.SelectedIndex))
    End Sub

End Class
