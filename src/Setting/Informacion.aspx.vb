' Shows the t1 and t2 query-string values as the page title and text, with hyphens turned into
' spaces and HTML-encoded.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class Informacion
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim titulo As String = Request.QueryString("t1")
        Dim texto As String = Request.QueryString("t2")
        ' A missing parameter becomes an empty string, so its label shows blank.
        If IsNothing(titulo) Then titulo = ""
        If IsNothing(texto) Then texto = ""

        ' For example, t2=Hello-world shows "Hello world".
        LblText.Text = Server.HtmlEncode(Replace(texto, "-", " "))
        LblTitle.Text = Server.HtmlEncode(Replace(titulo, "-", " "))

    End Sub

End Class
