''' <summary>
''' Code-behind page whose load handler is empty and runs no code.
''' </summary>
Public Class Menu2
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
