''' <summary>
''' Shows events for a typed date, filtered by the user's text.
''' </summary>
Public Class Filtro
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub CmdBuscar_Click(sender As Object, e As EventArgs) Handles CmdBuscar.Click
        ' Non-date input is ignored, leaving the previous result shown.
        If IsDate(TxtDate.Text) Then
            LblTxt.Text = BuscarEventos.FindEvents(CDate(TxtDate.Text), TxtFiltro.Text)
        End If
    End Sub


End Class
