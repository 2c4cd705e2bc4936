Imports System.Web.UI.WebControls
Imports ExControlLib
Public Class Edit_User
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If (Not (Page.IsPostBack)) Then
            If (TypeOf (Session("Usuario")) Is ExControlLib.ClsUser) Then
                Dim Us As ExControlLib.ClsUser = CType(Session("Usuario"), ExControlLib.ClsUser)
                ' Only a ClsUser in session whose Credenciales flag is set gets the form filled;
                ' one without it is redirected.
                If (Us.Credenciales) Then
                    Me.TxtName.Text = Us.Nombre
                    Me.TxtPass.Text = Us.key
                    ' The loaded name is kept in view state so the save handler can tell whether
                    ' it changed.
                    ViewState("Usuario") = Us.Nombre
                Else
                    Response.Redirect("~/Control/Default.aspx")
                End If
                  
            End If
        End If
    End Sub

    Protected Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        ' Both fields must be non-empty; otherwise nothing is saved and the page re-renders.
        If (Me.TxtName.Text <> "" And Me.TxtPass.Text <> "") Then
            Dim Us As ExControlLib.ClsUser = CType(Session("Usuario"), ExControlLib.ClsUser)
            ' An unchanged name and key skip saving entirely.
            If (ViewState("Usuario").ToString <> Me.TxtName.Text Or Us.key <> Me.TxtPass.Text) Then
                Us.Nombre = Me.TxtName.Text
                Us.key = Me.TxtPass.Text
                ' The redirect happens only when GuardarUsuarios returns True; otherwise the page
                ' stays.
                If Inst.GuardarUsuarios() Then
                    Session("Usuario") = Us
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If
        End If
    End Sub

End Class
