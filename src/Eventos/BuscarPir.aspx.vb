''' <summary>
''' Shows events for a typed date, always filtered by "Pir".
''' </summary>
Public Class BuscarPir
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub CmdBuscar_Click(sender As Object, e As EventArgs) Handles CmdBuscar.Click
        ' Text that is not a date leaves the label unchanged instead of reaching CDate.
        If IsDate(TxtDate.Text) Then
            LblTxt.Text = BuscarEventos.FindEvents(CDate(TxtDate.Text), "Pir")
        End If
    End Sub
End Class
