' On the first request, clears the master page's memory and shows each settings link only when the
' session user has the matching permission.
Imports ExControlLib
Public Class _Default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Dim M As SiteMaster = Master
            M.DeleteMemory()
            ' With no ClsUser in session, the links keep their current visibility.
            If TypeOf Session("Usuario") Is ClsUser Then
                Dim U As ClsUser = Session("Usuario")
                ListLink.Visible = U.Escenas
                ListLink1.Visible = U.Horarios
                ListLink2.Visible = U.Credenciales
                ListLink3.Visible = U.AdminUsers
            End If
        End If
    End Sub
End Class
