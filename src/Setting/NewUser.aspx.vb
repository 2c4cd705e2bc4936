Imports ExControlLib
Public Class NewUser
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The user limit comes from Inst.EstadoCuenta: 12 allows 5, 13 allows 50, 14 allows 1000,
        ' and any other value allows 1; for example, with 13 and 50 users already stored, the page
        ' redirects to Informacion.
        Dim cnt As Integer = 1
        If Inst.EstadoCuenta = 12 Then cnt = 5
        If Inst.EstadoCuenta = 13 Then cnt = 50
        If Inst.EstadoCuenta = 14 Then cnt = 1000

        ' Only a ClsUser with AdminUsers may stay, and only while the stored user count is below
        ' the limit.
        If TypeOf Session("Usuario") Is ClsUser Then
            If DirectCast(Session("Usuario"), ClsUser).AdminUsers Then
                If Inst.Usuarios.Count >= cnt Then
                    ' The texts use hyphens rather than spaces and are appended to the query
                    ' string without encoding.
                    Dim t1 As String = "Su-cuenta-no-permite-mas-usuarios."
                    Dim t2 As String = "Para-poder-crear-mas-usuarios-amplie-su-licencia."
                    Response.Redirect("~/Setting/Informacion.aspx?t1=" & t1 & "&t2=" & t2)
                End If
            Else ' No tiene permisos para ver esta pagina
                Response.Redirect("~/Control/Default.aspx")
            End If
        Else
            Response.Redirect("~/Default.aspx")
        End If

    End Sub

    ''' <summary>
    ''' Checks run in the order name, password, password match; the first failure sets LblError and
    ''' jumps to here, so only one message shows.
    ''' </summary>
    Protected Sub CmdGuardar_Click(sender As Object, e As EventArgs) Handles CmdGuardar.Click
        If TxtName.Text.Length <= 0 Then
            LblError.Text = "Nombre?"
            GoTo here
        End If

        If TxtPass.Text.Length <= 0 Then
            LblError.Text = "Contraseña?"
            GoTo here
        End If

        If TxtPass.Text <> TxtPass2.Text Then
            LblError.Text = "Las contraseñas no coinciden"
            GoTo here
        End If


        ' New users start with every permission flag and screen flag set to False.
        Dim user As New ClsUser
        user.Nombre = TxtName.Text
        user.key = TxtPass.Text
        user.Funciones = False
        user.AdminUsers = False
        user.Alarmas = False
        user.Circuitos = False
        user.Comandos = False
        user.Condicionados = False
        user.Consignas = False
        user.Credenciales = False
        user.Escenas = False
        user.Funciones = False
        user.Horarios = False

        user.Pantalla1 = False
        user.Pantalla2 = False
        user.Pantalla3 = False
        user.Pantalla4 = False
        user.Pantalla5 = False
        user.Pantalla6 = False
        user.Pantalla7 = False
        user.Pantalla8 = False
        user.Pantalla9 = False
        user.Pantalla10 = False

        ' The user is added to the in-memory list before GuardarUsuarios is called.
        Inst.Usuarios.Add(user)
        Inst.GuardarUsuarios()
        Response.Redirect("~/Setting/Default.aspx")

        ' Keeps the success path from making the error label visible.
        Exit Sub
here:
        LblError.Visible = True
    End Sub

End Class
