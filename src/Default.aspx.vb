Imports System.IO
Imports System.Web
Imports ExControlLib

Public Class _Default4
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The absence of kst.dat puts the page into first-user mode. The changed button text is
        ' what CmdContinuar_Click later tests to choose between creating a user and logging in.
        If Not New FileInfo("C:\Users\Public\Documents\log\kst.dat").Exists Then
            LblTexto.Text = "CREAR USUARIO"
            CmdContinuar.Text = "GUARDAR"
        Else
            ' A session that already holds a ClsUser skips the login form entirely.
            If TypeOf Session("Usuario") Is ClsUser Then
                Response.Redirect("~/Control/Default.aspx")
                Exit Sub
            End If
            ' A remembered login holds name and password written by Inst.Enc in
            ' CmdContinuar_Click, so they are reversed here with Inst.Des. On success FindUser has
            ' already put the user in session. On failure the form is shown normally.
            If Not IsNothing(Request.Cookies("userInfo")) Then
                Dim userName As String = Inst.Des(Request.Cookies("userInfo")("userName").ToString())
                Dim key As String = Inst.Des(Request.Cookies("userInfo")("key").ToString())
                If FindUser(userName, key) Then
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If
        End If
    End Sub

    Protected Sub CmdContinuar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdContinuar.Click
        ' "GUARDAR" is only set by Page_Load in first-user mode. That first user gets every
        ' permission flag set to True, including AdminUsers.
        If CmdContinuar.Text = "GUARDAR" Then
            Dim u As New ClsUser
            u.Nombre = TxtName.Text
            u.key = TxtPass.Text
            u.Funciones = True
            u.AdminUsers = True
            u.Alarmas = True
            u.Circuitos = True
            u.Comandos = True
            u.Condicionados = True
            u.Consignas = True
            u.Credenciales = True
            u.Escenas = True
            u.Funciones = True
            u.Horarios = True
            u.Pantalla1 = True
            u.Pantalla2 = True
            u.Pantalla3 = True
            u.Pantalla4 = True
            u.Pantalla5 = True
            u.Pantalla6 = True
            u.Pantalla7 = True
            u.Pantalla8 = True
            u.Pantalla9 = True
            u.Pantalla10 = True
            ' The new user is put in session before the redirect, so the control page sees a
            ' signed-in user. It is also added to Inst.Usuarios before GuardarUsuarios is called.
            Session("Usuario") = u
            Inst.Usuarios.Add(u)
            Inst.GuardarUsuarios()
            Response.Redirect("~/Control/Default.aspx")
        Else
            If FindUser(TxtName.Text, TxtPass.Text) Then
                ' The remember-me cookie lasts 300 days. HttpOnly keeps it from page scripts, and
                ' Secure is set only when the current request came over HTTPS.
                If ChkRecordar.Checked Then
                    Dim userInfo As New HttpCookie("userInfo")
                    userInfo.Values("userName") = Inst.Enc(TxtName.Text)
                    userInfo.Values("key") = Inst.Enc(TxtPass.Text)
                    userInfo.Expires = Date.Now.AddDays(300)
                    userInfo.HttpOnly = True
                    userInfo.Secure = Request.IsSecureConnection
                    Response.Cookies.Add(userInfo)
                End If
                Response.Redirect("~/Control/Default.aspx")
            Else
                ' A failed login clears only the password box and keeps the typed name.
                TxtPass.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' On success, the us value left by UserExist becomes Session("Usuario"), the object every
    ''' other page checks. Failure leaves the session untouched.
    ''' </summary>
    Private Function FindUser(ByVal name As String, ByVal pass As String) As Boolean
        Dim us As ClsUser
        If Inst.UserExist(name, pass, us) Then
            Session("Usuario") = us
            FindUser = True
        Else
            FindUser = False
        End If
    End Function

End Class
