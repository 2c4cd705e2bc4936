''' <summary>
''' Lists today's events on every request, clearing master-page memory only on the first,
''' non-postback load.
''' </summary>
Public Class _Default7
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not (Page.IsPostBack) Then DirectCast(Master, SiteMaster).DeleteMemory()
        LblTxt.Text = BuscarEventos.FindEvents(Date.Today)
    End Sub

End Class
