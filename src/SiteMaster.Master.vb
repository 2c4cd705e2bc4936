Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib
Partial Public Class SiteMaster
    Inherits System.Web.UI.MasterPage

    ''' <summary>
    ''' Clears five per-user session entries; Page_Init calls it on every first (non-postback)
    ''' request of a page whose MainContent has a PanelControls panel, so those entries start empty
    ''' for each new page visit.
    ''' </summary>
    Public Sub DeleteMemory()
        Session("EsceneData") = Nothing
        Session("EnabledHor") = Nothing
        Session("Grap") = Nothing
        Session("HorariosData") = Nothing
        Session("DiasSpecial") = Nothing
    End Sub
    ''' <summary>
    ''' Set only when MainContent contains a control with ID PanelControls; while it stays Nothing,
    ''' the control lists below are never allocated, and PreRender checks this field before touching
    ''' them.
    ''' </summary>
    Dim PanelControls As Panel
    ''' <summary>
    ''' Each of these arrays has two slots (upper bound 1). Slot 0 collects the panel's controls
    ''' whose type ends in Lt and slot 1 the matching types without that suffix. Both slots are
    ''' filled in Page_Init, and the same model objects drive both kinds.
    ''' </summary>
    Public Circ(1) As List(Of Object)
    Public Cond(1) As List(Of Object)
    Public Sens(1) As List(Of Object)
    Public Cons(1) As List(Of Object)
    Public Alarm(1) As List(Of Object)
    Public Func(1) As List(Of Object)
    Public Esce(1) As List(Of Object)
    Public Coma(1) As List(Of Object)
    ''' <summary>
    ''' The field shares its name with the AirZone control type tested in Page_Init; there, inside
    ''' TypeOf, the name resolves to the type, while AirZone(0) and AirZone(1) index this array.
    ''' </summary>
    Public AirZone(1) As List(Of Object)

    ' El código que controla los ataques de Cross-site Request Forgery (CSRF)
    Private Const AntiXsrfTokenKey As String = "__AntiXsrfToken"
    ''' <summary>
    ''' View state key under which the current user name is stored, so a postback made under a
    ''' different login fails validation in PreLoad.
    ''' </summary>
    Private Const AntiXsrfUserNameKey As String = "__AntiXsrfUserName"
    ''' <summary>
    ''' Token for the current request, taken from the cookie or freshly generated in Page_Init, and
    ''' compared against view state in master_Page_PreLoad.
    ''' </summary>
    Private _antiXsrfTokenValue As String

    ''' <summary>
    ''' Runs on every request, postbacks included, because the token, the PreLoad hook and the Click
    ''' handlers are not kept between requests and must be set up again before postback events are
    ''' raised.
    ''' </summary>
    Protected Sub Page_Init(sender As Object, e As EventArgs)

        ' El código que agrega el token Anti-XSRF
        Dim requestCookie = Request.Cookies(AntiXsrfTokenKey)
        Dim requestCookieGuidValue As Guid
        ' The cookie token is reused only if it parses as a GUID; a missing or malformed cookie
        ' falls through to issuing a new token and cookie.
        If requestCookie IsNot Nothing AndAlso Guid.TryParse(requestCookie.Value, requestCookieGuidValue) Then
            ' Use el token Anti-XSRF de la cookie
            _antiXsrfTokenValue = requestCookie.Value
            ' ViewStateUserKey ties the page's view state to this token, and it has to be assigned
            ' during Init, before view state is loaded.
            Page.ViewStateUserKey = _antiXsrfTokenValue
        Else
            ' Genere un nuevo token Anti-XSRF y guárdelo en la cookie
            _antiXsrfTokenValue = Guid.NewGuid().ToString("N")
            Page.ViewStateUserKey = _antiXsrfTokenValue

            Dim responseCookie = New HttpCookie(AntiXsrfTokenKey) With {
                 .HttpOnly = true,
                 .Value = _antiXsrfTokenValue
            }
            ' The cookie gets the Secure flag only when forms authentication requires SSL and this
            ' request actually arrived over HTTPS; on plain HTTP it is sent without the flag.
            If (FormsAuthentication.RequireSSL And Request.IsSecureConnection) Then
                responseCookie.Secure = true
            End If
            ' Set replaces any cookie of the same name already in the response, so only one token
            ' cookie goes out.
            Response.Cookies.Set(responseCookie)
        End If

        ' Attached here because Init runs before PreLoad; attaching it any later in the page cycle
        ' would mean the token check never runs.
        AddHandler Page.PreLoad, AddressOf master_Page_PreLoad

        ' FindControl looks for the ID inside MainContent's naming container, so pages that have
        ' no such panel skip all control wiring and initialisation.
        Dim w As Control = MainContent.FindControl("PanelControls")
        If w IsNot Nothing Then
            PanelControls = CType(w, Panel)
            ' Creates fresh, empty lists in both slots on every request before the classification
            ' loop below adds anything to them.
            For i = 0 To 1
                Circ(i) = New List(Of Object)
                Cond(i) = New List(Of Object)
                Sens(i) = New List(Of Object)
                Cons(i) = New List(Of Object)
                Alarm(i) = New List(Of Object)
                Func(i) = New List(Of Object)
                Esce(i) = New List(Of Object)
                Coma(i) = New List(Of Object)
                AirZone(i) = New List(Of Object)
            Next
            ' Only direct children of the panel are examined; controls nested deeper are not
            ' collected. Each match ends with Continue For, so a control lands in exactly one
            ' list, chosen by the first type test that succeeds.
            For Each ctrl As Control In PanelControls.Controls

                ' The Lt-suffixed types are tested first and go to slot 0. Click handlers are
                ' shared with the non-Lt variants, which receive the same central number and
                ' index.
                If TypeOf ctrl Is CircuitoLt Then
                    Dim circuito As CircuitoLt = DirectCast(ctrl, CircuitoLt)
                    AddHandler circuito.Click, AddressOf Circuito_Click
                    Circ(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is CondicionadoLt Then
                    Dim circuito As CondicionadoLt = DirectCast(ctrl, CondicionadoLt)
                    AddHandler circuito.Click, AddressOf Condicionado_Click
                    Cond(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is ConsignaLt Then
                    Dim circuito As ConsignaLt = DirectCast(ctrl, ConsignaLt)
                    AddHandler circuito.Click, AddressOf Consigna_Click
                    Cons(0).Add(circuito)
                    Continue For
                End If
                ' Sensor views get no Click handler; they are only initialised and refreshed.
                If TypeOf ctrl Is SensorViewLt Then
                    Dim circuito As SensorViewLt = DirectCast(ctrl, SensorViewLt)
                    Sens(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is AlarmaLt Then
                    Dim circuito As AlarmaLt = DirectCast(ctrl, AlarmaLt)
                    AddHandler circuito.Click, AddressOf Alarma_Click
                    Alarm(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is EscenaLt Then

                    Dim circuito As EscenaLt = DirectCast(ctrl, EscenaLt)
                    AddHandler circuito.Click, AddressOf Escena_Click
                    Esce(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is FunEspeLt Then
                    Dim circuito As FunEspeLt = DirectCast(ctrl, FunEspeLt)
                    AddHandler circuito.Click, AddressOf FunEspe_Click
                    Func(0).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is ComandoLt Then
                    Dim circuito As ComandoLt = DirectCast(ctrl, ComandoLt)
                    AddHandler circuito.Click, AddressOf Comando_Click
                    Coma(0).Add(circuito)
                    Continue For
                End If
                ' AirZone controls get neither a Click handler nor an Iniciar call; PreRender
                ' refreshes them through the parameterless Update.
                If TypeOf ctrl Is AirZoneLt Then
                    Dim circuito As AirZoneLt = DirectCast(ctrl, AirZoneLt)
                    AirZone(0).Add(circuito)
                    Continue For
                End If

                ' Non-Lt variants go to slot 1 and get the same handlers as their Lt counterparts.
                If TypeOf ctrl Is Circuito Then
                    Dim item As Circuito = DirectCast(ctrl, Circuito)
                    AddHandler item.Click, AddressOf Circuito_Click
                    Circ(1).Add(item)
                    Continue For
                End If
                If TypeOf ctrl Is Condicionado Then
                    Dim circuito As Condicionado = DirectCast(ctrl, Condicionado)
                    AddHandler circuito.Click, AddressOf Condicionado_Click
                    Cond(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is Consigna Then
                    Dim circuito As Consigna = DirectCast(ctrl, Consigna)
                    AddHandler circuito.Click, AddressOf Consigna_Click
                    Cons(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is SensorView Then
                    Dim circuito As SensorView = DirectCast(ctrl, SensorView)
                    Sens(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is Alarmas Then
                    Dim circuito As Alarmas = DirectCast(ctrl, Alarmas)
                    AddHandler circuito.Click, AddressOf Alarma_Click
                    Alarm(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is Escena Then
                    Dim circuito As Escena = DirectCast(ctrl, Escena)
                    AddHandler circuito.Click, AddressOf Escena_Click
                    Esce(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is FunEspe Then
                    Dim circuito As FunEspe = DirectCast(ctrl, FunEspe)
                    AddHandler circuito.Click, AddressOf FunEspe_Click
                    Func(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is Comando Then
                    Dim circuito As Comando = DirectCast(ctrl, Comando)
                    AddHandler circuito.Click, AddressOf Comando_Click
                    Coma(1).Add(circuito)
                    Continue For
                End If
                If TypeOf ctrl Is AirZone Then
                    Dim circuito As AirZone = DirectCast(ctrl, AirZone)
                    AirZone(1).Add(circuito)
                    Continue For
                End If

            Next

            ' Controls are initialised from the Inst model only on the first request; on postbacks
            ' this is skipped, although PreRender still refreshes most control kinds.
            If Not Page.IsPostBack Then
                DeleteMemory()


                ' Each control's Central selects an entry in Inst.Centrales, and its Index selects
                ' an item in that entry's matching collection, so both have to be valid positions
                ' or the lookup fails. Example: Central 1 and Index 4 read
                ' Inst.Centrales(1).Circuitos(4).
                For Each CircIteration As CircuitoLt In Circ(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Circuitos(CircIteration.Index))

                Next
                For Each CircIteration As ConsignaLt In Cons(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Consignas(CircIteration.Index))

                Next
                For Each CircIteration As CondicionadoLt In Cond(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Condicionados(CircIteration.Index))

                Next
                For Each CircIteration As SensorViewLt In Sens(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Sensores(CircIteration.Index))

                Next
                For Each CircIteration As AlarmaLt In Alarm(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Alarmas(CircIteration.Index))

                Next
                For Each CircIteration As EscenaLt In Esce(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Escenas(CircIteration.Index))

                Next
                For Each CircIteration As FunEspeLt In Func(0)

                    ' Special-function controls read from the UserFuncions collection.
                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).UserFuncions(CircIteration.Index))

                Next
                For Each CircIteration As ComandoLt In Coma(0)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Comandos(CircIteration.Index))

                Next

                ' Same initialisation for the slot-1 controls. AirZone controls are not
                ' initialised in either slot.
                For Each CircIteration As Circuito In Circ(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Circuitos(CircIteration.Index))

                Next
                For Each CircIteration As Consigna In Cons(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Consignas(CircIteration.Index))

                Next
                For Each CircIteration As Condicionado In Cond(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Condicionados(CircIteration.Index))

                Next
                For Each CircIteration As SensorView In Sens(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Sensores(CircIteration.Index))

                Next
                For Each CircIteration As Alarmas In Alarm(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Alarmas(CircIteration.Index))

                Next
                For Each CircIteration As Escena In Esce(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Escenas(CircIteration.Index))

                Next
                For Each CircIteration As FunEspe In Func(1)

                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).UserFuncions(CircIteration.Index))

                Next
                For Each CircIteration As Comando In Coma(1)
                    CircIteration.Iniciar(Inst.Centrales(CircIteration.Central).Comandos(CircIteration.Index))
                Next
            End If

        End If
    End Sub


    ''' <summary>
    ''' On the first request, stores the token and the user name (empty for anonymous users) in view
    ''' state. On a postback, both stored values must match the current token and the current user
    ''' name.
    ''' </summary>
    Private Sub master_Page_PreLoad(sender As Object, e As EventArgs)

        If Not IsPostBack Then
            ' Establecer token Anti-XSRF
            ViewState(AntiXsrfTokenKey) = Page.ViewStateUserKey
            ViewState(AntiXsrfUserNameKey) = If(Context.User.Identity.Name, String.Empty)
        Else
            ' Validación del token Anti-XSRF
            If CStr(ViewState(AntiXsrfTokenKey)) <> _antiXsrfTokenValue Or CStr(ViewState(AntiXsrfUserNameKey)) <> If(Context.User.Identity.Name, String.Empty) Then
                ' Reached when either value differs, for example when the token cookie was
                ' replaced or the login changed after the form was served; the postback is
                ' rejected with an exception.
                Throw New InvalidOperationException("Error de validación del token Anti-XSRF.")
            End If
        End If
    End Sub
    ' Usuario Actual
    Dim Usuario As ClsUser
    ''' <summary>
    ''' If the session already holds a ClsUser, it is simply copied into Usuario. Otherwise the
    ''' userInfo cookie is checked; a missing cookie or an unknown user or key redirects to
    ''' Default.aspx.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Si el usuario no está en la sesión...
        If TypeOf Session("Usuario") IsNot ClsUser Then
            ' si Existe la Coockie...
            If Not IsNothing(Request.Cookies("userInfo")) Then
                ' Se recupera el usurio y el hash
                Dim UserName As String = Inst.Des(Request.Cookies("userInfo")("userName").ToString)
                ' Both cookie values pass through Inst.Des before they are checked, so the cookie
                ' has to carry them in whatever form Des accepts.
                Dim Key As String = Inst.Des(Request.Cookies("userInfo")("key").ToString)

                ' Si existe el usuario y el hash coincide, se Inicia la sesion con el usuario
                Dim Us As New ClsUser
                ' Us is passed in for Inst.UserExist to fill, and it is stored in the session only
                ' when the user name and key are accepted.
                If Inst.UserExist(UserName, Key, Us) Then
                    Session("Usuario") = Us
                    Usuario = Us
                    ' Leaving early is fine because Usuario has just been set; the final
                    ' assignment below would give the same result.
                    Exit Sub
                Else
                    ' Response.Redirect ends the response, so nothing after it runs for this
                    ' request.
                    Response.Redirect("~/Default.aspx")
                End If
            Else
                Response.Redirect("~/Default.aspx")
            End If
        End If
        ' se recupera el usuario de la sesion
        Usuario = CType(Session("Usuario"), ClsUser)

    End Sub
    ''' <summary>
    ''' These setters need Usuario to be set already, which Page_Load does, so they must be called
    ''' after the Load stage. When the user lacks the matching permission, they silently do nothing.
    ''' </summary>
    Public Sub ChangeAlarmaValue(ByVal CentralNumber As Byte, ByVal Index As Byte, ByVal Val As Byte)
        If Not Usuario.Alarmas Then Exit Sub

        Inst.EditAlarma(Val, CentralNumber, Index)
    End Sub
    Public Sub ChangeConsignaValue(ByVal CentralNumber As Byte, ByVal Index As Byte, ByVal Val As Short)
        If Not Usuario.Consignas Then Exit Sub

        Inst.SetConsigna(Val, CentralNumber, Index)
    End Sub
    Public Sub ChangeCircuitValue(ByVal CentralNumber As Byte, ByVal Index As Byte, ByVal Val As Byte)
        If Not Usuario.Circuitos Then Exit Sub

        Inst.SetCircuit(Val, CentralNumber, Index)
    End Sub

    ''' <summary>
    ''' Reads have no permission check; only the write path below checks Usuario.Escenas.
    ''' </summary>
    Public Function ReadScene(ByVal CentralNumber As Byte, ByVal Index As Byte) As Short()

        Return Inst.ReadScene(CentralNumber, Index)
    End Function
    Public Sub WriteScene(ByVal CentralNumber As Byte, ByVal Index As Byte, ByVal Values() As Byte)
        If Not Usuario.Escenas Then Exit Sub
        Inst.WriteScene(CentralNumber, Index, Values)
    End Sub

#Region "Horarios"
    ''' <summary>
    ''' Schedule reads such as this one pass straight through to Inst with no permission check.
    ''' </summary>
    Public Function ReadDate(ByVal CentralNumber As Byte) As String

        Return Inst.ReadDate(CentralNumber)
    End Function
    ''' <summary>
    ''' Without the Horarios permission this returns True without calling Inst, so the caller cannot
    ''' tell a skipped sync from a successful one.
    ''' </summary>
    Public Function SincDataTime(ByVal CentralNumber As Byte) As Boolean
        If Not Usuario.Horarios Then Return True
        Return Inst.SincDataTime(CentralNumber)

    End Function

    Public Function ReadEnableHor(ByVal CentralNumber As Byte) As Boolean()
        Return Inst.ReadEnableHor(CentralNumber)
    End Function
    Public Function ReadSpecialDay(ByVal CentralNumber As Byte, ByVal NumeroDia As Byte) As List(Of DateTime)
        Return Inst.ReadSpecialDay(CentralNumber, NumeroDia)
    End Function
    ''' <summary>
    ''' Tries the write up to three times and returns True on the first success, or False after
    ''' three failures. The loop counter serves only to count attempts.
    ''' </summary>
    Public Function WriteSpecialDay(ByVal CentralNumber As Byte, Fechas As List(Of DateTime), ByVal NumeroDia As Byte) As Boolean
        If Not Usuario.Horarios Then Return True
        ' The loop counts down 3, 2, 1, giving three attempts in all, and it is not used inside
        ' the body.
        For index = 3 To 1 Step -1
            If Inst.WriteSpecialDay(CentralNumber, Fechas, NumeroDia) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same pattern as WriteSpecialDay: True at once without permission, otherwise up to three
    ''' attempts.
    ''' </summary>
    Public Function WriteEnableHor(ByVal CentralNumber As Byte, valores As Boolean()) As Boolean
        If Not Usuario.Horarios Then Return True
        For index = 3 To 1 Step -1
            If Inst.WriteEnableHor(CentralNumber, valores) Then Return True

        Next
        Return False
    End Function
    ''' <summary>
    ''' Deletions follow the same three-attempt pattern, and they also report True when the user
    ''' lacks the Horarios permission.
    ''' </summary>
    Public Function DeleteHorario(ByVal CentralNumber As Byte) As Boolean
        If Not Usuario.Horarios Then Return True
        For index = 3 To 1 Step -1
            If Inst.DeleteHorario(CentralNumber) Then Return True

        Next
        Return False

    End Function
    Public Function DeleteSpecialDay(ByVal CentralNumber As Byte) As Boolean
        If Not Usuario.Horarios Then Return True
        For index = 3 To 1 Step -1
            If Inst.DeleteSpecialDay(CentralNumber) Then Return True

        Next
        Return False
    End Function
    ''' <summary>
    ''' Read with no permission check and no retry.
    ''' </summary>
    Public Function ReadEventosHorarios(ByVal CentralNumber As Byte) As List(Of Horario)
        Return Inst.ReadEventosHorarios(CentralNumber)
    End Function
    Public Function WriteEventosHorarios(ByVal CentralNumber As Byte, Dias As List(Of Horario)) As Boolean
        If Not Usuario.Horarios Then Return True
        For index = 3 To 1 Step -1
            If Inst.WriteEventosHorarios(CentralNumber, Dias) Then Return True

        Next
        Return False
    End Function

    Public Function ReadHorarios(ByVal CentralNumber As Byte, ByVal Dia As Byte) As List(Of Horario)

        Return Inst.ReadHorarios(CentralNumber, Dia)
    End Function
    ''' <summary>
    ''' Unlike the other schedule writes, this one makes a single attempt and returns Inst's result
    ''' directly.
    ''' </summary>
    Public Function WriteHorarios(ByVal CentralNumber As Byte, TimeTable As List(Of Horario), ByVal Dia As Byte) As Boolean
        If Not Usuario.Horarios Then Return True
        Return Inst.WriteHorarios(CentralNumber, TimeTable, Dia)
    End Function

#End Region
    Public Function ConexInterna() As Boolean
        Dim Ip As String = Request.UserHostAddress
        ' Short addresses return True before the prefix test runs.
        If Ip.Length < 5 Then Return True

        If Ip.StartsWith("192.168") Then
            Return True
        Else
            Return False
        End If
    End Function

#Region "ClickEvents"
    ''' <summary>
    ''' Digital circuits are toggled in place. Other circuits store a return URL in the session and
    ''' redirect to a dialog chosen by Tipo, passing ct and id in the query string.
    ''' </summary>
    Public Sub Circuito_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Circuitos Then Exit Sub
        Dim c As ClsCircuito = Inst.Centrales(CentralNumber).Circuitos(Index)
        ' The toggle maps 0 to 1 and any other value to 0; a Valor of 5, for instance, becomes 0.
        If c.IsDigital Then
            Dim val As Byte = c.Valor
            If val = 0 Then val = 1 Else val = 0
            Inst.SetCircuit(val, CentralNumber, Index)
            Exit Sub
        End If

        ' The dialog pages can use Session("PageAnt") to come back to this page, at the #Inicio
        ' anchor.
        Session("PageAnt") = Request.Url.ToString & "#Inicio"


        ' Persiana and PulsadorPersiana share DPersiana.aspx, and Termostato, Rele3P and Ele3S
        ' share tercios.aspx.
        Select Case c.Tipo
            Case ClsCircuito.TiposCircuitos.Persiana

                Response.Redirect("~/Dialog/DPersiana.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.RGB

                Response.Redirect("~/Dialog/Rgb.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.Barrera

                Response.Redirect("~/Dialog/Barra.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.PulsadorPersiana
                Response.Redirect("~/Dialog/DPersiana.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.Termostato
                Response.Redirect("~/Dialog/tercios.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.Rele3P
                Response.Redirect("~/Dialog/tercios.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            Case ClsCircuito.TiposCircuitos.Ele3S
                Response.Redirect("~/Dialog/tercios.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

            ' Any other type opens the numeric dialog.
            Case Else

                Response.Redirect("~/Dialog/Numeric.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")

        End Select

    End Sub
    ''' <summary>
    ''' Returns without redirecting when the user lacks the permission or when Inst reports that no
    ''' such setpoint exists.
    ''' </summary>
    Public Sub Consigna_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Consignas Then Exit Sub
        If Not Inst.ConsignaExist(CentralNumber, Index) Then
            Exit Sub
        End If
        ' Guardo la página de origen
        Session("PageAnt") = Request.Url.ToString & "#Inicio"
        ' The return URL is stored before the redirect, because the redirect ends the request.
        Response.Redirect("~/Dialog/EditConsigna.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")
    End Sub
    ''' <summary>
    ''' Same flow as Consigna_Click, but gated by Usuario.Alarmas and Inst.AlarmExist.
    ''' </summary>
    Public Sub Alarma_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Alarmas Then Exit Sub
        If Not Inst.AlarmExist(CentralNumber, Index) Then
            Exit Sub
        End If
        ' Guardo la página de origen
        Session("PageAnt") = Request.Url.ToString & "#Inicio"
        Response.Redirect("~/Dialog/Alarma.aspx?ct=" + CentralNumber.ToString + "&id=" + Index.ToString & "#Inicio")
    End Sub
    ''' <summary>
    ''' Writes back Not of the cached Valor, so each click inverts the current state, with no dialog
    ''' involved.
    ''' </summary>
    Public Sub Condicionado_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Condicionados Then Exit Sub

        Inst.EditCondicionado(Not Inst.Centrales(CentralNumber).Condicionados(Index).Valor, CentralNumber, Index)
    End Sub
    ''' <summary>
    ''' Scenes, user functions and commands are triggered directly through Inst; no page state
    ''' changes here.
    ''' </summary>
    Public Sub Escena_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Escenas Then Exit Sub

        Inst.SelectScene(CentralNumber, Index)
    End Sub

    Public Sub FunEspe_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Funciones Then Exit Sub

        Inst.SelectUserFunction(CentralNumber, Index)
    End Sub
    ''' <summary>
    ''' Like the other click handlers, this one runs after Page_Load, so Usuario is already set when
    ''' it is checked.
    ''' </summary>
    Public Sub Comando_Click(CentralNumber As Byte, Index As Byte)
        If Not Usuario.Comandos Then Exit Sub
        Inst.SelectComando(CentralNumber, Index)
    End Sub
#End Region
    ''' <summary>
    ''' Runs after the click handlers, so the controls show the model state as it stands after any
    ''' changes made during this request.
    ''' </summary>
    Private Sub SiteMaster_PreRender(sender As Object, e As System.EventArgs) Handles Me.PreRender
        ' Guards against pages with no PanelControls panel, where the lists were never allocated.
        If Not IsNothing(PanelControls) Then


            ' Each control is refreshed from the same Central and Index lookup used for Iniciar.
            ' Scene, function and command controls are not refreshed here.
            For Each CircIteration As CircuitoLt In Circ(0)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Circuitos(CircIteration.Index))

            Next
            For Each CircIteration As ConsignaLt In Cons(0)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Consignas(CircIteration.Index))

            Next
            For Each CircIteration As CondicionadoLt In Cond(0)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Condicionados(CircIteration.Index))

            Next
            For Each CircIteration As SensorViewLt In Sens(0)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Sensores(CircIteration.Index))

            Next
            For Each CircIteration As AlarmaLt In Alarm(0)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Alarmas(CircIteration.Index))

            Next
            ' AirZone controls refresh themselves without a model object being passed in.
            For Each CircIteration As AirZoneLt In AirZone(0)

                CircIteration.Update()

            Next


            ' Same refresh for the slot-1 controls, covering the same kinds as slot 0.
            For Each CircIteration As Circuito In Circ(1)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Circuitos(CircIteration.Index))

            Next
            For Each CircIteration As Consigna In Cons(1)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Consignas(CircIteration.Index))

            Next
            For Each CircIteration As Condicionado In Cond(1)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Condicionados(CircIteration.Index))

            Next


            For Each CircIteration As SensorView In Sens(1)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Sensores(CircIteration.Index))

            Next
            For Each CircIteration As Alarmas In Alarm(1)

                CircIteration.Update(Inst.Centrales(CircIteration.Central).Alarmas(CircIteration.Index))

            Next
            ' Here AirZone in the As clause is the control type, while AirZone(1) is the field's
            ' slot-1 list.
            For Each CircIteration As AirZone In AirZone(1)

                CircIteration.Update()

            Next
        End If
    End Sub


End Class
