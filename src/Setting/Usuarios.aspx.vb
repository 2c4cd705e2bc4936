' Lets an administrator view and edit every user's settings and permission flags. On the first
' request, if the session user is a ClsUser with AdminUsers set, DrpUsers is filled from
' ExControlLib.Inst.Usuarios and CargaDatos copies the selected user into the text boxes and
' checkboxes. Changing the selection reloads the controls, and saving copies the controls back
' into the same user object and then calls GuardarUsuarios. ChkPermisos lets both directions loop
' over the 100 numbered permission checkboxes instead of naming each one.
Imports System.Web.UI.WebControls

Public Class Usuarios
    Inherits System.Web.UI.Page

    'Definimos los checkbox pantalla que hemos creado
    Dim ChkPermisos(99) As CheckBox

    ''' <summary>
    ''' The array is filled on every request, postbacks included, because it belongs to this page
    ''' instance and the click and selection handlers run after Load and index into it.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Cargamos los checkbox en una tabla para acceder a ellos
        ChkPermisos(0) = CheckBox1
        ChkPermisos(1) = CheckBox2
        ChkPermisos(2) = CheckBox3
        ChkPermisos(3) = CheckBox4
        ChkPermisos(4) = CheckBox5
        ChkPermisos(5) = CheckBox6
        ChkPermisos(6) = CheckBox7
        ChkPermisos(7) = CheckBox8
        ChkPermisos(8) = CheckBox9
        ChkPermisos(9) = CheckBox10
        ChkPermisos(10) = CheckBox11
        ChkPermisos(11) = CheckBox12
        ChkPermisos(12) = CheckBox13
        ChkPermisos(13) = CheckBox14
        ChkPermisos(14) = CheckBox15
        ChkPermisos(15) = CheckBox16
        ChkPermisos(16) = CheckBox17
        ChkPermisos(17) = CheckBox18
        ChkPermisos(18) = CheckBox19
        ChkPermisos(19) = CheckBox20
        ChkPermisos(20) = CheckBox21
        ChkPermisos(21) = CheckBox22
        ChkPermisos(22) = CheckBox23
        ChkPermisos(23) = CheckBox24
        ChkPermisos(24) = CheckBox25
        ChkPermisos(25) = CheckBox26
        ChkPermisos(26) = CheckBox27
        ChkPermisos(27) = CheckBox28
        ChkPermisos(28) = CheckBox29
        ChkPermisos(29) = CheckBox30
        ChkPermisos(30) = CheckBox31
        ChkPermisos(31) = CheckBox32
        ChkPermisos(32) = CheckBox33
        ChkPermisos(33) = CheckBox34
        ChkPermisos(34) = CheckBox35
        ChkPermisos(35) = CheckBox36
        ChkPermisos(36) = CheckBox37
        ChkPermisos(37) = CheckBox38
        ChkPermisos(38) = CheckBox39
        ChkPermisos(39) = CheckBox40
        ChkPermisos(40) = CheckBox41
        ChkPermisos(41) = CheckBox42
        ChkPermisos(42) = CheckBox43
        ChkPermisos(43) = CheckBox44
        ChkPermisos(44) = CheckBox45
        ChkPermisos(45) = CheckBox46
        ChkPermisos(46) = CheckBox47
        ChkPermisos(47) = CheckBox48
        ChkPermisos(48) = CheckBox49
        ChkPermisos(49) = CheckBox50
        ChkPermisos(50) = CheckBox51
        ChkPermisos(51) = CheckBox52
        ChkPermisos(52) = CheckBox53
        ChkPermisos(53) = CheckBox54
        ChkPermisos(54) = CheckBox55
        ChkPermisos(55) = CheckBox56
        ChkPermisos(56) = CheckBox57
        ChkPermisos(57) = CheckBox58
        ChkPermisos(58) = CheckBox59
        ChkPermisos(59) = CheckBox60
        ChkPermisos(60) = CheckBox61
        ChkPermisos(61) = CheckBox62
        ChkPermisos(62) = CheckBox63
        ChkPermisos(63) = CheckBox64
        ChkPermisos(64) = CheckBox65
        ChkPermisos(65) = CheckBox66
        ChkPermisos(66) = CheckBox67
        ChkPermisos(67) = CheckBox68
        ChkPermisos(68) = CheckBox69
        ChkPermisos(69) = CheckBox70
        ChkPermisos(70) = CheckBox71
        ChkPermisos(71) = CheckBox72
        ChkPermisos(72) = CheckBox73
        ChkPermisos(73) = CheckBox74
        ChkPermisos(74) = CheckBox75
        ChkPermisos(75) = CheckBox76
        ChkPermisos(76) = CheckBox77
        ChkPermisos(77) = CheckBox78
        ChkPermisos(78) = CheckBox79
        ChkPermisos(79) = CheckBox80
        ChkPermisos(80) = CheckBox81
        ChkPermisos(81) = CheckBox82
        ChkPermisos(82) = CheckBox83
        ChkPermisos(83) = CheckBox84
        ChkPermisos(84) = CheckBox85
        ChkPermisos(85) = CheckBox86
        ChkPermisos(86) = CheckBox87
        ChkPermisos(87) = CheckBox88
        ChkPermisos(88) = CheckBox89
        ChkPermisos(89) = CheckBox90
        ChkPermisos(90) = CheckBox91
        ChkPermisos(91) = CheckBox92
        ChkPermisos(92) = CheckBox93
        ChkPermisos(93) = CheckBox94
        ChkPermisos(94) = CheckBox95
        ChkPermisos(95) = CheckBox96
        ChkPermisos(96) = CheckBox97
        ChkPermisos(97) = CheckBox98
        ChkPermisos(98) = CheckBox99
        ChkPermisos(99) = CheckBox100

        ' The dropdown and the controls are only filled on the first request and are not rebuilt
        ' here on postbacks.
        If Not Page.IsPostBack Then
            ' When the session holds no ClsUser, nothing is loaded and no redirect happens, so the
            ' page renders empty.
            If TypeOf Session("Usuario") Is ExControlLib.ClsUser Then
                If DirectCast(Session("Usuario"), ExControlLib.ClsUser).AdminUsers Then
                    For Each NewUser As ExControlLib.ClsUser In ExControlLib.Inst.Usuarios
                        ' Each item's value is its position, and users are added in list order, so
                        ' the dropdown's SelectedIndex equals the user's position in Usuarios;
                        ' saving and loading both rely on this.
                        DrpUsers.Items.Add(New ListItem(NewUser.Nombre, DrpUsers.Items.Count.ToString()))
                    Next

                    CargaDatos()

                Else
                    Response.Redirect("~/Control/Default.aspx")
                End If
            End If
        End If
    End Sub


    '''<summary>
    '''Boton de guardar datos usuario
    ''' guarda y vuelve a la página de creación
    ''' de pantallas
    '''</summary>
    Private Sub CmdGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSave.Click, CmdGuardar.Click

        ' Repeats the admin check on postback, because this handler can run without going through
        ' the first-load check.
        If Not EsAdminUsers() Then
            Response.Redirect("~/Control/Default.aspx")
            Return
        End If

        ' Picks the user by the dropdown position, e.g. the third item (index 2) edits Usuarios
        ' element 2.
        Dim User = ExControlLib.Inst.Usuarios.ElementAtOrDefault(DrpUsers.SelectedIndex)

        'Ponemos los datos en la estructura de lineas
        User.key = TxtKey.Text
        User.Nombre = TxtNombre.Text

        User.AdminUsers = ChkAdminUsers.Checked
        User.Horarios = ChkHorarios.Checked
        User.Alarmas = ChkAlarmas.Checked
        User.Circuitos = ChkCircuito.Checked
        User.Comandos = ChkComandos.Checked
        User.Condicionados = ChkCondicionado.Checked
        User.Consignas = ChkConsignas.Checked
        User.Credenciales = ChkCredenciales.Checked
        User.Escenas = ChkEscenas.Checked
        User.Funciones = ChkFunciones.Checked

        User.Pantalla1 = ChkPantalla1.Checked
        User.Pantalla2 = ChkPantalla2.Checked
        User.Pantalla3 = ChkPantalla3.Checked
        User.Pantalla4 = ChkPantalla4.Checked
        User.Pantalla5 = ChkPantalla5.Checked
        User.Pantalla6 = ChkPantalla6.Checked
        User.Pantalla7 = ChkPantalla7.Checked
        User.Pantalla8 = ChkPantalla8.Checked
        User.Pantalla9 = ChkPantalla9.Checked
        User.Pantalla10 = ChkPantalla10.Checked

        ' Copies all 100 checkboxes, so User.Permisos needs at least 100 elements.
        For i = 0 To 99
            User.Permisos(i) = ChkPermisos(i).Checked
        Next

        ' The user object has already been changed in memory at this point; only a True result
        ' redirects, otherwise the page stays showing the edited values.
        If ExControlLib.Inst.GuardarUsuarios Then
            'Volvemos a la página de pantallas
            Response.Redirect("~/Setting/Default.aspx")
        End If

    End Sub

    '''<summary>
    '''Carga los datos
    '''</summary>
    Private Sub CargaDatos()


        ' Falls back to the first user when nothing is selected, e.g. an index of -1 becomes 0.
        If DrpUsers.SelectedIndex < 0 Then DrpUsers.SelectedIndex = 0

        ' Uses the same position lookup as saving, so both refer to the same user.
        Dim User = ExControlLib.Inst.Usuarios.ElementAtOrDefault(DrpUsers.SelectedIndex)

        TxtKey.Text = User.key
        TxtNombre.Text = User.Nombre

        ChkAdminUsers.Checked = User.AdminUsers
        ChkHorarios.Checked = User.Horarios
        ChkAlarmas.Checked = User.Alarmas
        ChkCircuito.Checked = User.Circuitos
        ChkComandos.Checked = User.Comandos
        ChkCondicionado.Checked = User.Condicionados
        ChkConsignas.Checked = User.Consignas
        ChkCredenciales.Checked = User.Credenciales
        ChkEscenas.Checked = User.Escenas
        ChkFunciones.Checked = User.Funciones

        ChkPantalla1.Checked = User.Pantalla1
        ChkPantalla2.Checked = User.Pantalla2
        ChkPantalla3.Checked = User.Pantalla3
        ChkPantalla4.Checked = User.Pantalla4
        ChkPantalla5.Checked = User.Pantalla5
        ChkPantalla6.Checked = User.Pantalla6
        ChkPantalla7.Checked = User.Pantalla7
        ChkPantalla8.Checked = User.Pantalla8
        ChkPantalla9.Checked = User.Pantalla9
        ChkPantalla10.Checked = User.Pantalla10

        ' Mirrors the save loop, so checkbox CheckBox(i+1) shows permission i.
        For i = 0 To 99
            ChkPermisos(i).Checked = User.Permisos(i)
        Next
    End Sub

    ''' <summary>
    ''' Refills every control from the newly selected user, replacing whatever was typed for the
    ''' previous one without saving it.
    ''' </summary>
    Private Sub DrpUsers_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DrpUsers.SelectedIndexChanged
        If Not EsAdminUsers() Then
            Response.Redirect("~/Control/Default.aspx")
            Return
        End If
        ' Runs only after the admin check passes, so non-admins never see another user's data.
        CargaDatos()
    End Sub

    ''' <summary>
    ''' True only when the session holds a ClsUser whose AdminUsers flag is set; AndAlso skips the
    ''' DirectCast when the value is missing or of another type.
    ''' </summary>
    Private Function EsAdminUsers() As Boolean
        Return TypeOf Session("Usuario") Is ExControlLib.ClsUser AndAlso
            DirectCast(Session("Usuario"), ExControlLib.ClsUser).AdminUsers
    End Function
End Class
