Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ExControlLib
Imports ExControlLib.ClsCircuito

''' <summary>
''' Page that edits one day's schedule list for all centrals as a wizard over the MultiViewBody
''' views: filtered list, kind, device, value, time, confirmation and the days to save to.
''' </summary>
Public Class Horarios
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Schedules of every central for the day. Built on first load, restored from
    ''' Session("HorariosData") in Init on each postback and saved back in PreRender, so edits live
    ''' only in the session until CmdGuardarTodo_Click writes them.
    ''' </summary>
    Dim Tabla As ClsHorarios
    ''' <summary>
    ''' Fixed pool of CtrHorario controls found in Pan. PaintHorariosControls fills them in order
    ''' and removes the unused ones for that render.
    ''' </summary>
    Private CtrHorarios As List(Of CtrHorario) = New List(Of CtrHorario)
    ''' <summary>
    ''' Pool of List controls found in PanDv that show the devices to pick. The CargaSelecct methods
    ''' fill them from the front.
    ''' </summary>
    Private CtrDevices As List(Of List) = New List(Of List)
    ''' <summary>
    ''' Day taken from the query string on first load and kept in ViewState("NDia") for postbacks.
    ''' </summary>
    Dim Dia As Byte
    ''' <summary>
    ''' Nine checkboxes; position i is the day number passed to WriteHorarios on save.
    ''' </summary>
    Dim ChkDias(8) As CrtCheck

    Public Sub New()
        ' Init is hooked in the constructor, so Horarios_Init runs before ViewState and postback
        ' events are processed.
        AddHandler Me.Init, AddressOf Horarios_Init
    End Sub

    ''' <summary>
    ''' Handlers added at run time are not remembered between requests. They are attached again in
    ''' Init on every request, early enough for postback clicks on the pooled controls to reach
    ''' them.
    ''' </summary>
    Private Sub Horarios_Init(sender As Object, e As EventArgs)
        For Each Ctr As Control In Pan.Controls
            If TypeOf Ctr Is CtrHorario Then
                AddHandler CType(Ctr, CtrHorario).Click, AddressOf Horario_Click
                CtrHorarios.Add(Ctr)
            End If
        Next
        For Each Ctr As Control In PanDv.Controls
            If TypeOf Ctr Is List Then
                AddHandler CType(Ctr, List).Click, AddressOf Device_Click
                CtrDevices.Add(Ctr)
            End If
        Next
        AddHandler ListEdit.Click, AddressOf CmdEditHorario
        AddHandler ListDelete.Click, AddressOf CmdDeleteHorario
        AddHandler LstSelectCir.Click, AddressOf CmdAddCirHorario
        AddHandler LstSelectCondicionado.Click, AddressOf CmdAddConHorario
        AddHandler LstSelectEscena.Click, AddressOf CmdAddEscHorario
        AddHandler LstSelectFunEsp.Click, AddressOf CmdAddFunHorario
        ChkDias = {CrtCheck0, CrtCheck1, CrtCheck2, CrtCheck3, CrtCheck4, CrtCheck5, CrtCheck6, CrtCheck7, CrtCheck8}
        If IsPostBack Then
            ' This is the copy saved by the previous request's PreRender; the event handlers below
            ' change this same object.
            Tabla = Session("HorariosData")
        Else
            Dim Master As SiteMaster = Page.Master
            ' TryParse leaves Dia at 0 when the parameter is missing or is not a byte.
            Byte.TryParse(Request.QueryString("Dia"), Dia)
            Tabla = New ClsHorarios
            DrpCentrales.Items.Add("Todos")
            For Cont = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales(Cont).Nombre)
                ' Schedules of every central go into one list; each Horario carries its own
                ' Central.
                Tabla.Horarios.AddRange(Master.ReadHorarios(CByte(Cont), Dia))
            Next
            ListaDispositivosCompleta()
        End If
    End Sub

    Private Sub Horarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack Then
            ' A postback without a stored day cannot continue and goes to the home page.
            If Not IsNumeric(ViewState("NDia")) Then
                Response.Redirect("~/Default.aspx")
                Exit Sub
            End If
            Dia = ViewState("NDia")
        Else
            ' Users whose Horarios flag is False go back to the control page.
            If TypeOf (Session("Usuario")) Is ClsUser And Not Page.IsPostBack Then If Not CType(Session("Usuario"), ClsUser).Horarios Then Response.Redirect("~/Control/Default.aspx")
            ViewState("NDia") = Dia
        End If
    End Sub

    Private Sub Horarios_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' PreRender runs after the click handlers, so the view they chose decides what is painted.
        ' With the first body view active, the top shows its first view and the schedule list is
        ' painted; otherwise the schedule controls are removed.
        If MultiViewBody.ActiveViewIndex = 0 Then
            MultViewTop.ActiveViewIndex = 0
            PaintHorariosControls()
        Else
            MultViewTop.ActiveViewIndex = 1
            For i = 0 To CtrHorarios.Count - 1
                Pan.Controls.Remove(CtrHorarios(i))
            Next
        End If
        If Not MultiViewBody.GetActiveView Is ViewSelectDevice Then
            For i = 0 To CtrDevices.Count - 1
                Pan.Controls.Remove(CtrDevices(i))
            Next
        Else
            Dim Cont As Integer = 0
            ' Once Device_Click has stored central, kind and device, the page moves straight to
            ' the value editor instead of listing devices again.
            If IsNumeric(ViewState("Central")) And IsNumeric(ViewState("TipoDispositivo")) And IsNumeric(ViewState("NumeroDevice")) Then
                DialogValueShow()
            Else
                If DrpCentrales.SelectedIndex > 0 Then
                    CargaSelecctPant(Inst.Centrales(DrpCentrales.SelectedIndex - 1), Cont)
                Else
                    For Each Cls As ClsCentral In Inst.Centrales
                        CargaSelecctPant(Cls, Cont)
                    Next
                End If
            End If
            ' Pool controls after the last filled one are taken off PanDv for this render.
            For i = Cont To CtrDevices.Count - 1
                PanDv.Controls.Remove(CtrDevices(i))
            Next
        End If
        ' Saved at the end of every request, so the next postback's Init sees the changes made by
        ' this request's handlers.
        Session("HorariosData") = Tabla
    End Sub


    Private Sub Horario_Click(ByVal control As CtrHorario)
        ' Index is the position in Tabla.Horarios that PaintHorariosControls gave the control.
        ViewState("HorarioSelect") = control.Index
        MultiViewBody.SetActiveView(ViewEditDelete)
    End Sub

    ''' <summary>
    ''' Does not change the view itself: PreRender sees the three stored values and calls
    ''' DialogValueShow. Value is cleared so the editor starts from its default.
    ''' </summary>
    Private Sub Device_Click(ByVal control As List)
        ViewState("Central") = control.Central
        ViewState("TipoDispositivo") = control.Tipo
        ViewState("NumeroDevice") = control.Index
        ViewState("Value") = Nothing
    End Sub

    ''' <summary>
    ''' Walks the pool and Tabla together, with Cont as the next schedule to test. With three
    ''' controls and schedules A (filtered out), B and C: control 0 skips A and shows B, control 1
    ''' shows C, and control 2 is removed because Cont has reached the end.
    ''' </summary>
    Private Sub PaintHorariosControls()
        Dim Cont As Integer = 0
        For i = 0 To CtrHorarios.Count - 1
            Dim Cls As CtrHorario = CtrHorarios(i)
            If Cont < Tabla.Horarios.Count Then
                For q = Cont To Tabla.Horarios.Count - 1
                    Cont = q + 1
                    If ComprobarVisibilidad(Tabla.Horarios(q)) Then
                        Cls.Iniciar(Tabla.Horarios(q), q)
                        Exit For
                    End If
                    ' The inner loop ran out without finding a visible schedule, so this control
                    ' stays empty and is removed.
                    If Cont >= Tabla.Horarios.Count Then Pan.Controls.Remove(Cls)
                Next
            Else '//Si no hay mas elementos-> Quitamos los elementos del control.
                Pan.Controls.Remove(Cls)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A schedule is shown only if it passes all three filters: kind in DrpEquipos, central in
    ''' DrpCentrales and single device in DrpSistemas. Index 0 in each dropdown means no filter.
    ''' </summary>
    Private Function ComprobarVisibilidad(ByVal hor As Horario) As Boolean
        Dim Cls As ClsCentral = Nothing

        If DrpEquipos.SelectedIndex > 0 Then
            ' DrpEquipos layout: entry 0 means all, and the last three entries are scenes,
            ' conditioned units and special functions. The entries in between are circuit types,
            ' compared with the circuit's Tipo.
            If DrpEquipos.SelectedIndex < DrpEquipos.Items.Count - 3 Then
                If Not hor.Tipo = Horario.Horarios_type.Cir Then Return False
                Cls = Inst.Centrales(hor.Central)
                If Not Cls.Circuitos.Item(hor.Device_Index).Tipo = DrpEquipos.SelectedValue Then Return False
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 1 Then
                If Not hor.Tipo = Horario.Horarios_type.Esp Then Return False
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 2 Then
                If Not hor.Tipo = Horario.Horarios_type.Con Then Return False
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 3 Then
                If Not hor.Tipo = Horario.Horarios_type.Esc Then Return False
            End If
        End If
        If DrpCentrales.SelectedIndex > 0 Then
            If Not hor.Central = DrpCentrales.SelectedIndex - 1 Then Return False
        End If
        ' DrpSistemas values encode central * 1000 + offset + index, with offset 0 for circuits,
        ' 100 for scenes, 200 for conditioned units and 300 for special functions. Value 2107
        ' decodes to central 2, scene 7. The scheme holds only while each index stays below 100.
        If DrpSistemas.SelectedIndex > 0 Then
            Dim Central As Integer = 0
            Dim N As Integer = DrpSistemas.SelectedValue
            While N > 999
                N -= 1000
                Central += 1
            End While
            If N >= 300 Then
                If Not hor.Tipo = Horario.Horarios_type.Esp Then Return False
                N -= 300
                If Not (Central = hor.Central) Or Not (N = hor.Device_Index) Then Return False
            ElseIf N >= 200 Then
                If Not hor.Tipo = Horario.Horarios_type.Con Then Return False
                N -= 200
                If Not (Central = hor.Central) Or Not (N = hor.Device_Index) Then Return False
            ElseIf N >= 100 Then
                If Not hor.Tipo = Horario.Horarios_type.Esc Then Return False
                N -= 100
                If Not (Central = hor.Central) Or Not (N = hor.Device_Index) Then Return False
            Else
                If Not hor.Tipo = Horario.Horarios_type.Cir Then Return False
                If Not (Central = hor.Central) Or Not (N = hor.Device_Index) Then Return False
            End If
        End If

        Return True
    End Function

    Private Sub MultiViewBody_ActiveViewChanged(sender As Object, e As EventArgs) Handles MultiViewBody.ActiveViewChanged
        ' Each SetActiveView raises this handler. Every wizard view checks the ViewState it needs
        ' through ValidarViewState, which sends the user back to the list when something is
        ' missing.
        If MultiViewBody.GetActiveView Is ViewProgramaciones Then
            ' Returning to the list clears all wizard state, so the next new or edited schedule
            ' starts empty and an old HorarioSelect cannot be reused.
            ViewState("HorarioSelect") = Nothing
            ViewState("Central") = Nothing
            ViewState("Hora") = Nothing
            ViewState("Minute") = Nothing
            ViewState("TipoDispositivo") = Nothing
            ViewState("NumeroDevice") = Nothing
            ViewState("Value") = Nothing
        ElseIf MultiViewBody.GetActiveView Is ViewEditDelete Then
            ' The edit/delete view needs a selected schedule.
            If Not IsNumeric(ViewState("HorarioSelect")) Then MultiViewBody.SetActiveView(ViewProgramaciones)
        ElseIf MultiViewBody.GetActiveView Is ViewSelectType Then
            LblTitle.Text = "Seleccionar tipo de dispositivo"
        ElseIf MultiViewBody.GetActiveView Is ViewSelectDevice Then
            If ValidarViewState(0) Then
                LblTitle.Text = "Seleccionar dispositivo"
            End If
        ElseIf MultiViewBody.GetActiveView Is ViewEditValor Or MultiViewBody.GetActiveView Is ViewEditBarra Or
            MultiViewBody.GetActiveView Is ViewEditEtapas Or MultiViewBody.GetActiveView Is ViewRGB Then
            If ValidarViewState(1) Then
                LblTitle.Text = "Seleccionar Valor"
            End If
        ElseIf MultiViewBody.GetActiveView Is ViewEditHour Then
            If ValidarViewState(2) Then
                LblErrorHora.Visible = False
                LblTitle.Text = "Configurar Hora"
                Dim Hor = ViewState("Hora")
                Dim Min = ViewState("Minute")
                ' Fills in a stored time, showing 7 and 5 as "07:05". A new schedule shows the
                ' server's current time instead.
                If IsNumeric(Hor) And IsNumeric(Min) Then
                    TxtHora.Text = Hor.ToString.PadLeft(2, "0") & ":" & Min.ToString.PadLeft(2, "0")
                Else
                    TxtHora.Text = Date.Now.Hour.ToString.PadLeft(2, "0") & ":" & Date.Now.Minute.ToString.ToString.PadLeft(2, "0")
                End If
            End If
        ElseIf MultiViewBody.GetActiveView Is ViewConfirmar Then
            If ValidarViewState(3) Then
                ' Preview built from the ViewState that ValidarViewState(3) has just checked.
                CtrHorConfirmacion.Iniciar(GenerarHorario(), 0)
                LblErrorHora.Visible = False
                LblTitle.Text = "Confirmar Cambios"
            End If
        ElseIf MultiViewBody.GetActiveView Is ViewDias Then
            LblTitle.Text = "Seleccionar Dias"
        End If
    End Sub

    ''' <summary>
    ''' Builds a Horario from ViewState, shifting the device number by kind: conditioned units + 40,
    ''' scenes + 30, special functions + 50, circuits unchanged. Scene 3 becomes 33. All five values
    ''' must be numeric or CByte throws; ValidarViewState(3) checks them before the preview.
    ''' </summary>
    Public Function GenerarHorario() As Horario
        Dim Tipo As Horario.Horarios_type = CByte(ViewState("TipoDispositivo"))
        Dim NumerDevice As Byte = CByte(ViewState("NumeroDevice"))
        Select Case Tipo
            Case Horario.Horarios_type.Con
                NumerDevice += 40
            Case Horario.Horarios_type.Esc
                NumerDevice += 30
            Case Horario.Horarios_type.Esp
                NumerDevice += 50
        End Select
        Return New Horario(CByte(ViewState("Central")), CByte(ViewState("Hora")), CByte(ViewState("Minute")),
                           NumerDevice, CByte((ViewState("Value"))))
    End Function

    ''' <summary>
    ''' Checks add up by step. Step 0 needs NDia and a kind; step 1 adds device, central and room on
    ''' that central; step 2 adds a value; step 3 adds an hour and minute forming a time up to 2359.
    ''' Missing data returns to the list, a missing day goes to the home page, and a full central
    ''' opens ViewError.
    ''' </summary>
    Private Function ValidarViewState(ByVal paso As Byte) As Boolean
        Dim Cont As Integer

        If Not IsNumeric(ViewState("NDia")) Then
            Response.Redirect("~/Default.aspx")
            Return False
        ElseIf Not IsNumeric(ViewState("TipoDispositivo")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        ElseIf paso = 0 Then
            Return True
        End If
        If Not IsNumeric(ViewState("NumeroDevice")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        ElseIf Not IsNumeric(ViewState("Central")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        Dim cls As Byte = CType(ViewState("Central"), Byte)
        Dim Hsel As Object = ViewState("HorarioSelect")
        ' When editing a schedule of the same central, counting starts at -1 so the schedule being
        ' replaced is not counted twice.
        If IsNumeric(Hsel) AndAlso Tabla.Horarios(CInt(Hsel)).Central = cls Then Cont = -1
        For Each Horario As Horario In Tabla.Horarios
            If Horario.Central = cls Then
                Cont += 1
                ' At most 80 schedules per central. With 80 existing, the 80th raises Cont to 80
                ' and a new schedule is refused, while editing one of them is still allowed.
                If Cont > 79 Then
                    MultiViewBody.SetActiveView(ViewError)
                    Return False
                End If
            End If
        Next
        If paso = 1 Then Return True
        If Not IsNumeric(ViewState("Value")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        ElseIf paso = 2 Then
            Return True
        End If
        Dim N As Integer

        If Not IsNumeric(ViewState("Hora")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        Else
            ' The time is packed as hour * 100 + minute, so 7:45 gives 745.
            N = CInt(ViewState("Hora")) * 100
        End If
        If Not IsNumeric(ViewState("Minute")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        Else
            N += CInt(ViewState("Minute"))
        End If
        If N > 2359 Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Pos is passed by reference, so calls for several centrals fill consecutive pool slots, and
    ''' each loader stops when the pool is full. Without a stored kind, all four kinds are listed in
    ''' the order circuits, scenes, conditioned units, special functions.
    ''' </summary>
    Private Sub CargaSelecctPant(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        If Pos >= CtrDevices.Count Then Exit Sub
        If IsNumeric(ViewState("TipoDispositivo")) Then
            Select Case CByte(ViewState("TipoDispositivo"))
                Case Horario.Horarios_type.Cir
                    CargaSelecctCir(Cls, Pos)
                Case Horario.Horarios_type.Con
                    CargaSelecctCon(Cls, Pos)
                Case Horario.Horarios_type.Esc
                    CargaSelecctEsc(Cls, Pos)
                Case Horario.Horarios_type.Esp
                    CargaSelecctFun(Cls, Pos)
            End Select
        Else
            CargaSelecctCir(Cls, Pos)
            CargaSelecctEsc(Cls, Pos)
            CargaSelecctCon(Cls, Pos)
            CargaSelecctFun(Cls, Pos)
        End If
    End Sub

    Private Sub CargaSelecctCir(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        ' With a circuit type chosen in DrpEquipos, only circuits of that type are listed. Both
        ' branches skip circuits that are not Visible.
        If DrpEquipos.SelectedIndex > 0 Then
            For Each Equip As ClsCircuito In Cls.Circuitos
                If Pos >= CtrDevices.Count Then Exit Sub
                If Equip.Tipo = CDbl(DrpEquipos.SelectedValue) And Equip.Visible Then
                    CtrDevices(Pos).Text = Equip.Nombre
                    CtrDevices(Pos).ImageUrl = Equip.ImgEstado(1)
                    CtrDevices(Pos).Central = Equip.CentralNumber
                    CtrDevices(Pos).Index = Equip.Index
                    ' The Tipo stored on each control tells Device_Click which kind of device was
                    ' picked.
                    CtrDevices(Pos).Tipo = Horario.Horarios_type.Cir
                    Pos += 1
                End If
            Next
        Else
            For Each Equip As ClsCircuito In Cls.Circuitos
                If Equip.Visible Then
                    If Pos >= CtrDevices.Count Then Exit Sub
                    CtrDevices(Pos).Text = Equip.Nombre
                    CtrDevices(Pos).ImageUrl = Equip.ImgEstado(1)
                    CtrDevices(Pos).Central = Equip.CentralNumber
                    CtrDevices(Pos).Index = Equip.Index
                    CtrDevices(Pos).Tipo = Horario.Horarios_type.Cir
                    Pos += 1
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Scenes, conditioned units and special functions are checked for no visibility flag, so every
    ''' one is listed while the pool has room.
    ''' </summary>
    Private Sub CargaSelecctEsc(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Equip As ClsEscena In Cls.Escenas
            If Pos >= CtrDevices.Count Then Exit Sub
            CtrDevices(Pos).Text = Equip.Nombre
            CtrDevices(Pos).ImageUrl = Equip.Image
            CtrDevices(Pos).Central = Equip.CentralNumber
            CtrDevices(Pos).Index = Equip.Index
            CtrDevices(Pos).Tipo = Horario.Horarios_type.Esc
            Pos += 1
        Next
    End Sub

    Private Sub CargaSelecctCon(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Equip As ClsCondicionado In Cls.Condicionados
            If Pos >= CtrDevices.Count Then Exit Sub
            CtrDevices(Pos).Text = Equip.Nombre
            CtrDevices(Pos).ImageUrl = Equip.ImgOn
            CtrDevices(Pos).Central = Equip.CentralNumber
            CtrDevices(Pos).Index = Equip.Index
            CtrDevices(Pos).Tipo = Horario.Horarios_type.Con
            Pos += 1
        Next
    End Sub

    Private Sub CargaSelecctFun(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Equip As ClsEscena In Cls.UserFuncions
            If Pos >= CtrDevices.Count Then Exit Sub
            CtrDevices(Pos).Text = Equip.Nombre
            CtrDevices(Pos).ImageUrl = Equip.Image
            CtrDevices(Pos).Central = Equip.CentralNumber
            CtrDevices(Pos).Index = Equip.Index
            CtrDevices(Pos).Tipo = Horario.Horarios_type.Esp
            Pos += 1
        Next
    End Sub

    ''' <summary>
    ''' If one device is chosen in DrpSistemas, its value is decoded (1205 gives central 1,
    ''' conditioned unit 5) and the wizard skips to the value editor. Otherwise the central and kind
    ''' filters preset what they can, and the wizard opens at device or kind selection.
    ''' </summary>
    Protected Sub CmdNew_Click(sender As Object, e As ImageClickEventArgs) Handles CmdNew.Click
        If DrpSistemas.SelectedIndex > 0 Then
            Dim Central As Integer = 0
            Dim N As Integer = DrpSistemas.SelectedValue
            While N > 999
                N -= 1000
                Central += 1
            End While
            ViewState("Central") = Central
            If N >= 300 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Esp
                ViewState("NumeroDevice") = N - 300
            ElseIf N >= 200 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Con
                ViewState("NumeroDevice") = N - 200
            ElseIf N >= 100 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Esc
                ViewState("NumeroDevice") = N - 100
            Else
                ViewState("TipoDispositivo") = Horario.Horarios_type.Cir
                ViewState("NumeroDevice") = N
            End If
            DialogValueShow()
            Exit Sub
        End If

        If Not DrpCentrales.SelectedIndex <= 0 Then
            ViewState("Central") = DrpCentrales.SelectedIndex - 1
        End If
        If DrpEquipos.SelectedIndex > 0 Then
            If DrpEquipos.SelectedIndex < DrpEquipos.Items.Count - 3 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Cir
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 1 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Esp
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 2 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Con
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 3 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Esc
            End If
            MultiViewBody.SetActiveView(ViewSelectDevice)
        Else
            MultiViewBody.SetActiveView(ViewSelectType)
        End If
    End Sub

    ''' <summary>
    ''' Chooses the value editor from the device kind. Value is 0 for a new schedule, or the stored
    ''' value when editing. Scenes and special functions store a fixed value of 66 and go straight
    ''' to the time.
    ''' </summary>
    Private Sub DialogValueShow()
        Dim Cen = ViewState("Central")
        Dim Tip = ViewState("TipoDispositivo")
        Dim Dev = ViewState("NumeroDevice")
        If Not IsNumeric(Cen) Or Not IsNumeric(Tip) Or Not IsNumeric(Dev) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
        Else
            Dim Central As Integer = CType(Cen, Integer)
            Dim TipoDevice As Horario.Horarios_type = CType(Tip, Byte)
            Dim NumerDevice As Integer = CType(Dev, Integer)
            Dim Value As Byte = 0
            If IsNumeric(ViewState("Value")) Then Value = CType(ViewState("Value"), Integer)
            Select Case TipoDevice
                Case Horario.Horarios_type.Cir
                    Dim Device As ClsCircuito = Inst.Centrales(Central).Circuitos(NumerDevice)
                    ' Digital circuits and conditioned units use the two-entry dropdown. Dimmers,
                    ' fans and valves use the bar, RGB circuits the colour buttons, and stage
                    ' circuits a dropdown with 3 or 2 stages. Any other circuit uses the typed
                    ' value.
                    If Device.IsDigital Then
                        DigitalDialgo(Value)
                        Exit Sub
                    Else
                        Select Case Device.Tipo
                            Case TiposCircuitos.DimPdm
                                BarraDialgo(Value)
                                Exit Sub
                            Case TiposCircuitos.Led_RGBNum
                                MultiViewBody.SetActiveView(ViewRGB)
                                Exit Sub
                            Case TiposCircuitos.Fan
                                BarraDialgo(Value)
                                Exit Sub
                            Case TiposCircuitos.Valve
                                BarraDialgo(Value)
                                Exit Sub
                            Case TiposCircuitos.Heating_Stages
                                EtapasDialgo(3, Value)
                                Exit Sub
                            Case TiposCircuitos.Cooling_Stages
                                EtapasDialgo(2, Value)
                                Exit Sub
                            Case TiposCircuitos.Ventilate_Stages
                                EtapasDialgo(3, Value)
                                Exit Sub
                            Case Else
                                ValorDialogo()
                                Exit Sub
                        End Select
                    End If
                Case Horario.Horarios_type.Con
                    DigitalDialgo(Value)
                    Exit Sub
                Case Horario.Horarios_type.Esc
                    ViewState("Value") = 66
                    MultiViewBody.SetActiveView(ViewEditHour)
                    Exit Sub
                Case Horario.Horarios_type.Esp
                    ViewState("Value") = 66
                    MultiViewBody.SetActiveView(ViewEditHour)
                    Exit Sub
            End Select
        End If
        ' Reached only for a kind outside the four handled above.
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    Private Sub BarraDialgo(Optional ByVal Value As Byte = 0)
        ' The bar shows the inverse of the value, so a stored 30 shows as 70. The subtraction
        ' reads the string from ToString back as a number.
        TxtBarra.Text = 100 - Value.ToString
        MultiViewBody.SetActiveView(ViewEditBarra)
    End Sub
    Private Sub DigitalDialgo(Optional ByVal Value As Byte = 0)
        ' Items are rebuilt only when the count differs, so one dropdown serves both the digital
        ' and the stage editors. Value must be a valid entry index, here 0 or 1; a larger stored
        ' value makes the SelectedIndex setter throw.
        If Not DrpValoresEtapas.Items.Count = 2 Then
            DrpValoresEtapas.Items.Clear()
            DrpValoresEtapas.Items.Add("Desactivar")
            DrpValoresEtapas.Items.Add("Activar")
        End If
        DrpValoresEtapas.SelectedIndex = Value
        MultiViewBody.SetActiveView(ViewEditEtapas)
    End Sub
    Private Sub EtapasDialgo(ByVal Etapas As Byte, Optional ByVal Value As Byte = 0)
        ' Three stages give four entries: "Desactivar", "Activar 1/3", "Activar 2/3" and "Activar
        ' 3/3". The stored value is the entry index.
        If Not DrpValoresEtapas.Items.Count = Etapas + 1 Then
            DrpValoresEtapas.Items.Clear()
            DrpValoresEtapas.Items.Add("Desactivar")
            For i As Integer = 1 To Etapas
                DrpValoresEtapas.Items.Add("Activar " & i.ToString & "/" & Etapas.ToString)
            Next
        End If
        DrpValoresEtapas.SelectedIndex = Value
        MultiViewBody.SetActiveView(ViewEditEtapas)
    End Sub

    Private Sub CmdEditHorario(ByVal control As List)
        ' Loads the selected schedule into ViewState and opens its value editor. HorarioSelect
        ' stays set, so CmdConfirmar_Click replaces this schedule instead of adding a second one.
        Dim Hor As Horario = Tabla.Horarios(CInt(ViewState("HorarioSelect")))
        ViewState("Central") = Hor.Central
        ViewState("Hora") = Hor.Hora
        ViewState("Minute") = Hor.Minuto
        ViewState("TipoDispositivo") = Hor.Tipo
        ViewState("NumeroDevice") = Hor.Device_Index
        ViewState("Value") = Hor.Value
        DialogValueShow()
    End Sub
    Private Sub CmdDeleteHorario(ByVal control As List)
        Dim N As Integer = ViewState("HorarioSelect")
        ' Removes the schedule from the session copy only; nothing is stored until
        ' CmdGuardarTodo_Click. The list view then clears HorarioSelect, since the indices after N
        ' have shifted.
        Tabla.Horarios.RemoveAt(N)
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    Protected Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancelView1.Click, CmdCancelView2.Click, CmdCancelView3.Click, CmdBackEtapas.Click, CmdBackBarra.Click, CmdBackValor.Click, CmdBackRGB.Click, CmdBacklHour.Click, CmdCancelar.Click, CmdCancelarTodo.Click
        ' Going back to the list also clears the wizard state through ActiveViewChanged.
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    Protected Sub CmdAddCirHorario(ByVal ctr As List)

        ' Picking a kind in the type view stores it and opens the device list, which PreRender
        ' fills with devices of that kind.
        ViewState("TipoDispositivo") = Horario.Horarios_type.Cir
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub
    Protected Sub CmdAddConHorario(ByVal ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Con
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub
    Protected Sub CmdAddEscHorario(ByVal ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Esc
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub
    Protected Sub CmdAddFunHorario(ByVal ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Esp
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub

    Protected Sub CmdSaveDown_Click(sender As Object, e As EventArgs) Handles CmdSaveDown.Click
        ' Both save buttons only open the day selection; the writing happens in
        ' CmdGuardarTodo_Click.
        MultiViewBody.SetActiveView(ViewDias)
    End Sub

    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        MultiViewBody.SetActiveView(ViewDias)
    End Sub

    Protected Sub DrpEquipos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DrpEquipos.SelectedIndexChanged
        ' The device dropdown depends on both filters, so it is rebuilt when either one changes.
        CalculoDrpSistemas()
    End Sub

    Protected Sub DrpCentrales_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DrpCentrales.SelectedIndexChanged
        CalculoDrpSistemas()
    End Sub

    Private Sub CalculoDrpSistemas()
        If DrpCentrales.SelectedIndex = 0 Then
            ListaDispositivosCompleta()
        Else
            DrpSistemas.Items.Clear()
            DrpSistemas.Items.Add("Todos los equipos")
            AddCentralList(Inst.Centrales(DrpCentrales.SelectedIndex - 1))
        End If
    End Sub

    Private Sub ListaDispositivosCompleta()
        DrpSistemas.Items.Clear()
        DrpSistemas.Items.Add("Todos los equipos")
        For Each Ctrl As ClsCentral In Inst.Centrales
            AddCentralList(Ctrl)
        Next
    End Sub

    Private Sub AddCentralList(ByVal ctr As ClsCentral)
        ' Same DrpEquipos layout as in ComprobarVisibilidad: a circuit type, or one of the last
        ' three entries for scenes, conditioned units and special functions. With no filter, all
        ' four kinds are added.
        If DrpEquipos.SelectedIndex > 0 Then
            If DrpEquipos.SelectedIndex < DrpEquipos.Items.Count - 3 Then
                CircuitoToDrp(ctr)
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 1 Then
                EspecialToDrp(ctr)
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 2 Then
                CondicionadoToDrp(ctr)
            ElseIf DrpEquipos.SelectedIndex = DrpEquipos.Items.Count - 3 Then
                EscenaToDrp(ctr)
            End If
        Else
            CircuitoToDrp(ctr)
            EscenaToDrp(ctr)
            CondicionadoToDrp(ctr)
            EspecialToDrp(ctr)
        End If
    End Sub
    Private Sub CircuitoToDrp(ByVal ctr As ClsCentral)
        For Each Equip As ClsCircuito In ctr.Circuitos
            If Equip.Visible Then
                ' Only visible circuits are added; central 1, circuit 12 gives the value 1012.
                Dim itm As New ListItem(Equip.Nombre, Equip.CentralNumber * 1000 + Equip.Index)
                DrpSistemas.Items.Add(itm)
            End If
        Next
    End Sub
    Private Sub EscenaToDrp(ByVal ctr As ClsCentral)
        For Each Equip As ClsEscena In ctr.Escenas
            ' Offset 100 marks scenes: central 0, scene 4 gives 104.
            Dim itm As New ListItem(Equip.Nombre, Equip.CentralNumber * 1000 + Equip.Index + 100)
            DrpSistemas.Items.Add(itm)
        Next
    End Sub

    Private Sub CondicionadoToDrp(ByVal ctr As ClsCentral)
        For Each Equip As ClsCondicionado In ctr.Condicionados
            ' Offset 200 marks conditioned units: central 1, unit 3 gives 1203.
            Dim itm As New ListItem(Equip.Nombre, Equip.CentralNumber * 1000 + Equip.Index + 200)
            DrpSistemas.Items.Add(itm)
        Next
    End Sub

    Private Sub EspecialToDrp(ByVal ctr As ClsCentral)
        For Each Equip As ClsEscena In ctr.UserFuncions
            ' Offset 300 marks special functions: central 0, function 2 gives 302.
            Dim itm As New ListItem(Equip.Nombre, Equip.CentralNumber * 1000 + Equip.Index + 300)
            DrpSistemas.Items.Add(itm)
        Next
    End Sub

    Protected Sub CmdOkHour_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkHour.Click
        ' "07:45" becomes "0745" and is read as 745. At least three digits are needed, so "12:3"
        ' is read as 1:23.
        Dim Txt As String = Replace(TxtHora.Text, ":", "")
        If Not IsNothing(Txt) Then
            If IsNumeric(Txt) And Txt.Length > 2 Then
                Dim Hor As Integer = CInt(Txt)
                If Hor <= 2359 Then
                    Dim Min As Byte
                    ' CByte rounds halves to even, so 1950 / 100 = 19.5 gives 20. The next line
                    ' corrects the hour to 19, and the minutes come out as 50.
                    Dim Hour As Byte = CByte(Hor / 100)
                    If Hour * 100 > Hor Then Hour -= 1
                    Min = Hor - (Hour * 100)
                    ' "07:75" gives 75 minutes and is refused.
                    If Min < 60 Then
                        ViewState("Hora") = Hour
                        ViewState("Minute") = Min
                        MultiViewBody.SetActiveView(ViewConfirmar)
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' Any failed check shows the error label and keeps the time view open.
        LblErrorHora.Visible = True
    End Sub

    Protected Sub CmdOkEtapas_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkEtapas.Click
        ' The entry index is the value: 0 for "Desactivar", n for stage n.
        ViewState("Value") = DrpValoresEtapas.SelectedIndex
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    Protected Sub CmdOkBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkBarra.Click
        If IsNumeric(TxtBarra.Text) AndAlso CDbl(TxtBarra.Text) >= 0 AndAlso CDbl(TxtBarra.Text) <= 100 Then
            ' The bar is inverted back, so bar 70 stores 30. Values outside 0 to 100 do nothing.
            Dim Value As Byte = 100 - CInt(TxtBarra.Text)
            ViewState("Value") = Value
            MultiViewBody.SetActiveView(ViewEditHour)
        End If
    End Sub

    Protected Sub CmdUpBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdUpBarra.Click
        ' The up and down buttons store the end values directly, without inversion.
        ViewState("Value") = 100
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    Protected Sub CmdDownBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdDownBarra.Click
        ViewState("Value") = 0
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    Protected Sub CmdOkValor_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkValor.Click
        Dim Txt As String = TxtValor.Text
        ' Removes units and spaces and turns dots into commas before parsing with the current
        ' culture. Each circuit type below has its own range and scaling into one byte. A number
        ' outside the range puts the circuit's current text back and keeps the view open.
        Txt = Txt.Replace("ºC", "")
        Txt = Txt.Replace("%", "")
        Txt = Txt.Replace(" ", "")
        Txt = Txt.Replace(".", ",")
        Dim Num As Byte = CInt(ViewState("Central"))
        Dim Num2 As Byte = CInt(ViewState("NumeroDevice"))
        Dim Cir As ClsCircuito = Inst.Centrales(Num).Circuitos(Num2)
        If IsNumeric(Txt) Then
            Dim Value As Double = Convert.ToDouble(Txt)
            Dim Value2 As Byte
            Select Case Cir.Tipo
                Case TiposCircuitos.SpinPointTemp 'Si trabaja con valores negativos-> el valor positivo sera convertido a negativo
                    ' Only 0 down to -220 are accepted, and they are stored negated: -15 is stored
                    ' as 15.
                    If Value <= 0 And Value >= -220 Then
                        Value *= -1
                        Value2 = Value
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointFan
                    If Value >= 0 And Value <= 220 Then
                        ' Assigning a Double to a Byte rounds halves to even, so 12.5 stores 12.
                        Value2 = Value
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointTempAmb
                    ' Accepts 15.0 to 32.0 degrees, stored in tenths above 15: 21.5 stores 65, 15
                    ' stores 0 and 32 stores 170.
                    If Value < 32.1 And Value > 14.90000000000001 Then
                        Value2 = Math.Max(0.0, Value * 10 - 150)
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointHum
                    If Value >= 0 And Value < 101 Then
                        Value2 = Value
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointCo2
                    If Value >= 0 And Value < 201 Then
                        Value2 = Value
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointPa
                    If Value >= 0 And Value < 2001 Then
                        ' Stored in tens: 1234 stores 123.
                        Value2 = Value / 10
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case TiposCircuitos.SpinPointlxUv
                    If Value >= 0 And Value < 20001 Then
                        ' Stored in hundreds: 15050 is 150.5 and stores 150.
                        Value2 = Value / 100
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
                Case Else
                    If Value >= 0 And Value < 241 Then
                        Value2 = Value
                    Else
                        TxtValor.Text = Cir.ValueText
                        Exit Sub
                    End If
            End Select
            ViewState("Value") = Value2
            MultiViewBody.SetActiveView(ViewEditHour)
        Else
            ' Non-numeric text is replaced with the stored value through ValorDialogo.
            ValorDialogo()
        End If
    End Sub
    ''' <summary>
    ''' Shows the value the way the circuit formats it. Empty text means the circuit has no typed
    ''' value, so the wizard returns to the list, as it does for a missing or unknown circuit.
    ''' </summary>
    Private Sub ValorDialogo()
        If Not IsNumeric(ViewState("Central")) Or Not IsNumeric(ViewState("NumeroDevice")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
        Else
            Dim Central As Byte = ViewState("Central")
            Dim Device As Byte = ViewState("NumeroDevice")
            Dim Value As Byte = 0
            If IsNumeric(ViewState("Value")) Then Value = CByte(ViewState("Value"))
            If Inst.CircuitExit(Central, Device) Then
                Dim Cir As ClsCircuito = Inst.Centrales(Central).Circuitos(Device)
                Dim Txt As String = Cir.ValueText(Value)
                If Txt = "" Then
                    MultiViewBody.SetActiveView(ViewProgramaciones)
                Else
                    MultiViewBody.SetActiveView(ViewEditValor)
                    TxtValor.Text = Txt
                End If
            Else
                MultiViewBody.SetActiveView(ViewProgramaciones)
            End If
        End If
    End Sub

    Protected Sub CmdConfirmar_Click(sender As Object, e As EventArgs) Handles CmdConfirmar.Click
        Dim NumHor = ViewState("HorarioSelect")
        ' When editing, the old schedule is removed before the new one is added, so an edit does
        ' not leave two copies.
        If IsNumeric(ViewState("HorarioSelect")) Then
            Dim I As Integer = NumHor
            Tabla.Horarios.RemoveAt(I)
        End If
        Tabla.Add(GenerarHorario)
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    Protected Sub CmdErrorOk_Click(sender As Object, e As EventArgs) Handles CmdErrorOk.Click
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    Protected Sub CmdGuardarTodo_Click(sender As Object, e As EventArgs) Handles CmdGuardarTodo.Click
        Dim Master As SiteMaster = Page.Master
        ' For each checked day, every central gets its own schedules from Tabla written for that
        ' day. The same list goes to every checked day, and unchecked days keep what they had
        ' stored.
        For i As Byte = 0 To 8
            If ChkDias(i).Checked Then
                For Cont = 0 To Inst.Centrales.Count - 1
                    Dim Hora As List(Of Horario) = New List(Of Horario)
                    For Each H As Horario In Tabla.Horarios
                        If H.Central = Cont Then Hora.Add(H)
                    Next
                    Master.WriteHorarios(CByte(Cont), Hora, i)
                Next
            End If
        Next
        Response.Redirect("~/Setting/Menu-Horarios.aspx")
    End Sub

#Region "RGB"
    ''' <summary>
    ''' Each colour button stores a fixed value (0 for CmdOffRGB, 1 to 30 for Cmd1 to Cmd30, 199 for
    ''' CmdRamdomRGB) and opens the time view.
    ''' </summary>
    Protected Sub RGBValue(ByVal val As Byte)
        ViewState("Value") = val
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    Protected Sub CmdRamdom_Click(sender As Object, e As EventArgs) Handles CmdRamdomRGB.Click
        RGBValue(199)
    End Sub

    Private Sub CmdOffRGB_Click(sender As Object, e As EventArgs) Handles CmdOffRGB.Click
        RGBValue(0)
    End Sub

    Private Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        RGBValue(1)
    End Sub

    Private Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        RGBValue(2)
    End Sub

    Private Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        RGBValue(3)
    End Sub

    Private Sub Cmd4_Click(sender As Object, e As EventArgs) Handles Cmd4.Click
        RGBValue(4)
    End Sub

    Private Sub Cmd5_Click(sender As Object, e As EventArgs) Handles Cmd5.Click
        RGBValue(5)
    End Sub

    Private Sub Cmd6_Click(sender As Object, e As EventArgs) Handles Cmd6.Click
        RGBValue(6)
    End Sub

    Private Sub Cmd7_Click(sender As Object, e As EventArgs) Handles Cmd7.Click
        RGBValue(7)
    End Sub

    Private Sub Cmd8_Click(sender As Object, e As EventArgs) Handles Cmd8.Click
        RGBValue(8)
    End Sub

    Private Sub Cmd9_Click(sender As Object, e As EventArgs) Handles Cmd9.Click
        RGBValue(9)
    End Sub

    Private Sub Cmd10_Click(sender As Object, e As EventArgs) Handles Cmd10.Click
        RGBValue(10)
    End Sub

    Private Sub Cmd11_Click(sender As Object, e As EventArgs) Handles Cmd11.Click
        RGBValue(11)
    End Sub

    Private Sub Cmd12_Click(sender As Object, e As EventArgs) Handles Cmd12.Click
        RGBValue(12)
    End Sub

    Private Sub Cmd13_Click(sender As Object, e As EventArgs) Handles Cmd13.Click
        RGBValue(13)
    End Sub

    Private Sub Cmd14_Click(sender As Object, e As EventArgs) Handles Cmd14.Click
        RGBValue(14)
    End Sub

    Private Sub Cmd15_Click(sender As Object, e As EventArgs) Handles Cmd15.Click
        RGBValue(15)
    End Sub

    Private Sub Cmd16_Click(sender As Object, e As EventArgs) Handles Cmd16.Click
        RGBValue(16)
    End Sub

    Private Sub Cmd17_Click(sender As Object, e As EventArgs) Handles Cmd17.Click
        RGBValue(17)
    End Sub

    Private Sub Cmd18_Click(sender As Object, e As EventArgs) Handles Cmd18.Click
        RGBValue(18)
    End Sub

    Private Sub Cmd19_Click(sender As Object, e As EventArgs) Handles Cmd19.Click
        RGBValue(19)
    End Sub

    Private Sub Cmd20_Click(sender As Object, e As EventArgs) Handles Cmd20.Click
        RGBValue(20)
    End Sub

    Private Sub Cmd21_Click(sender As Object, e As EventArgs) Handles Cmd21.Click
        RGBValue(21)
    End Sub

    Private Sub Cmd22_Click(sender As Object, e As EventArgs) Handles Cmd22.Click
        RGBValue(22)
    End Sub

    Private Sub Cmd23_Click(sender As Object, e As EventArgs) Handles Cmd23.Click
        RGBValue(23)
    End Sub

    Private Sub Cmd24_Click(sender As Object, e As EventArgs) Handles Cmd24.Click
        RGBValue(24)
    End Sub

    Private Sub Cmd25_Click(sender As Object, e As EventArgs) Handles Cmd25.Click
        RGBValue(25)
    End Sub

    Private Sub Cmd26_Click(sender As Object, e As EventArgs) Handles Cmd26.Click
        RGBValue(26)
    End Sub

    Private Sub Cmd27_Click(sender As Object, e As EventArgs) Handles Cmd27.Click
        RGBValue(27)
    End Sub

    Private Sub Cmd28_Click(sender As Object, e As EventArgs) Handles Cmd28.Click
        RGBValue(28)
    End Sub

    Private Sub Cmd29_Click(sender As Object, e As EventArgs) Handles Cmd29.Click
        RGBValue(29)
    End Sub

    Private Sub Cmd30_Click(sender As Object, e As EventArgs) Handles Cmd30.Click
        RGBValue(30)
    End Sub

#End Region
End Class
