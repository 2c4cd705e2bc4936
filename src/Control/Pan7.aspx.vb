' Web Forms page class whose Load event handler is empty and runs no code.
Option Strict On
Option Explicit On

Public Class Pan7
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
