''' <summary>
''' An ASP.NET Web Forms page whose Load handler is empty, so loading runs no custom code.
''' </summary>
Public Class Pan5
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
