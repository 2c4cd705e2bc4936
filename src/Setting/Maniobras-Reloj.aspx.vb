' Runs a multi-step ASP.NET page that lists, adds, edits and deletes clock schedules (Horario
' entries) for the installation's centrals, and saves them through the site master page. The
' working table is the Tabla field: Init builds it on the first request and restores it from
' Session on postbacks, and PreRender writes it back after every request. A MultiView acts as a
' wizard whose progress lives in ViewState keys, with each handler filling one key and switching
' view. ActiveViewChanged revalidates those keys on entry to each view. Fixed pools of markup
' controls are filled or removed at PreRender instead of being created dynamically.
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports ExControlLib
Imports System.Drawing

Partial Public Class Maniobras_Reloj
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Working schedule table for every central. It is rebuilt from the master page on the first
    ''' request and otherwise read from Session("HorariosData"), which PreRender refreshes, so
    ''' handler changes survive postbacks until GuardarDatos writes them out.
    ''' </summary>
    Dim Tabla As ClsHorarios

    ''' <summary>
    ''' Registering Init here makes Maniobras_Reloj_Init run in the page's Init phase, before Load
    ''' and the postback event handlers. Those handlers depend on Tabla and on the control pools
    ''' that Init fills.
    ''' </summary>
    Public Sub New()
        AddHandler Me.Init, AddressOf Maniobras_Reloj_Init
    End Sub

#Region "Controles"
#Region "Administracion de Controles"
    'Array de lista
    Dim CtrHorarios As New List(Of CtrHorario)
    ''' <summary>
    ''' Pool of List controls found in PanDv at Init. CargaSelecctPant fills them in order with
    ''' selectable devices, and PreRender removes the unused ones. CtrHorarios plays the same role
    ''' for schedule entries in Pan.
    ''' </summary>
    Dim CtrDevices As New List(Of List)

    ''' <summary>
    ''' Stores the clicked control's Index, which edit, delete and confirm later use as a position
    ''' in Tabla.Horarios, then opens the edit/delete view.
    ''' </summary>
    Private Sub Horario_Click(control As CtrHorario)
        ViewState("HorarioSelect") = control.Index
        MultiViewBody.SetActiveView(ViewEditDelete)
    End Sub


    ''' <summary>
    ''' Records the picked device and clears Value so the new device does not start from a previous
    ''' device's value. No view switch happens here. Because Central, TipoDispositivo and
    ''' NumeroDevice are now numeric while ViewSelectDevice is active, PreRender calls
    ''' DialogValueShow to open the matching value editor.
    ''' </summary>
    Private Sub Device_Click(control As List)
        ViewState("Central") = control.Central
        ViewState("TipoDispositivo") = control.Tipo
        ViewState("NumeroDevice") = control.Index
        ViewState("Value") = Nothing
    End Sub

#End Region

#Region "Dibujar Controles"
    'Carga Controles en el panel
    Private Sub PaintHorariosControls()
        ' StartPos is the next position in Tabla.Horarios still to examine, and it carries over
        ' between controls so each pooled CtrHorario gets the next visible entry in table order.
        ' Example: with entries 0..3 where only 1 and 3 pass ComprobarVisibilidad, the first
        ' control shows 1 and the second shows 3. The remaining controls are removed from Pan.
        Dim StartPos As Integer = 0
        Dim StartPosFor As Integer
        For j As Integer = 0 To CtrHorarios.Count() - 1
            Dim Ctr As CtrHorario = CtrHorarios.Item(j)

            If StartPos < Tabla.Horarios.Count Then
                StartPosFor = StartPos
                For i As Integer = StartPosFor To Tabla.Horarios.Count - 1

                    StartPos = i + 1

                    If ComprobarVisibilidad(Tabla.Horarios(i)) Then
                        Ctr.Iniciar(Tabla.Horarios(i), i)
                        Exit For
                    End If

                    ' The table ran out without a visible entry for this control, so the control
                    ' is taken out of the panel instead of keeping stale content.
                    If StartPos >= Tabla.Horarios.Count Then
                        Pan.Controls.Remove(Ctr)
                    End If

                Next i
            Else
                ' The table is already exhausted, so surplus pooled controls are dropped and only
                ' filled ones render.
                Pan.Controls.Remove(Ctr)
            End If

        Next j



    End Sub


    ''' <summary>
    ''' Decides whether a schedule passes the three filter dropdowns; index 0 in any filter means no
    ''' filtering, and the first failing filter returns False. DrpEquipos layout: the last item is
    ''' special functions, the second to last climate, and the third to last scenes. Every item
    ''' between index 0 and those three is a circuit type, and its value is compared with the
    ''' circuit's Tipo.
    ''' </summary>
    Private Function ComprobarVisibilidad(hor As Horario) As Boolean
        If Me.DrpEquipos.SelectedIndex > 0 Then

            If Me.DrpEquipos.SelectedIndex < Me.DrpEquipos.Items.Count() - 3 Then

                If hor.Tipo <> Horario.Horarios_type.Circuito Then
                    Return False
                End If
                ' The schedule's central and device index locate the circuit in Inst, so both must
                ' be in range there.
                If Inst.Centrales(hor.Central).Circuitos(hor.Device_Index).Tipo <> Me.DrpEquipos.SelectedValue Then
                    Return False
                End If
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 1 Then
                '---------------------------------------------------------------------------
                ' Dispositivos Especiales
                '---------------------------------------------------------------------------
                If hor.Tipo <> Horario.Horarios_type.Especial Then
                    Return False
                End If
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 2 Then
                '---------------------------------------------------------------------------
                ' Clima
                '---------------------------------------------------------------------------
                If hor.Tipo <> Horario.Horarios_type.Condicionado Then
                    Return False
                End If
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 3 Then
                '---------------------------------------------------------------------------
                ' Escenas
                '---------------------------------------------------------------------------
                If hor.Tipo <> Horario.Horarios_type.Escena Then
                    Return False
                End If
            End If

        End If



        If Me.DrpCentrales.SelectedIndex > 0 Then
            If hor.Central <> Me.DrpCentrales.SelectedIndex - 1 Then
                Return False
            End If
        End If

        ' DrpSistemas values encode central * 1000 + device index + a type offset (0 circuit, 100
        ' scene, 200 climate, 300 special), as built by the *ToDrp methods. The loop peels off
        ' thousands to recover the central. Example: 2205 gives Numctr 2 and Dev 205, which
        ' selects Condicionado with index 5. Decoding is only unambiguous while indices stay below
        ' 100 and the offsets match those methods.
        If Me.DrpSistemas.SelectedIndex > 0 Then
            Dim Numctr As Integer = 0
            Dim Dev As Integer = Me.DrpSistemas.SelectedValue
            Do Until Dev < 1000
                Dev -= 1000
                Numctr += 1
            Loop

            If Dev >= 300 Then
                If hor.Tipo <> Horario.Horarios_type.Especial Then
                    Return False
                End If
                Dev -= 300
                If Numctr <> hor.Central Or Dev <> hor.Device_Index Then
                    Return False
                End If

            ElseIf Dev >= 200 Then
                If hor.Tipo <> Horario.Horarios_type.Condicionado Then
                    Return False
                End If
                Dev -= 200
                If Numctr <> hor.Central Or Dev <> hor.Device_Index Then
                    Return False
                End If

            ElseIf Dev >= 100 Then
                If hor.Tipo <> Horario.Horarios_type.Escena Then
                    Return False
                End If
                Dev -= 100
                If Numctr <> hor.Central Or Dev <> hor.Device_Index Then
                    Return False
                End If
            Else
                If hor.Tipo <> Horario.Horarios_type.Circuito Then
                    Return False
                End If
                If Numctr <> hor.Central Or Dev <> hor.Device_Index Then
                    Return False
                End If
            End If

        End If

        Return True
    End Function

    'Cambio de vista principal
#End Region
    ''' <summary>
    ''' Runs when the wizard switches view and guards each step by calling ValidarViewState with
    ''' that step's level. ValidarViewState switches the view itself when something is missing, so
    ''' each branch here only has to stop.
    ''' </summary>
    Private Sub MultiViewBody_ActiveViewChanged(sender As Object, e As EventArgs) Handles MultiViewBody.ActiveViewChanged
        ' Back on the list, every wizard key is cleared, so a later add starts with no leftover
        ' central, device, value, time or selected entry.
        If MultiViewBody.GetActiveView Is ViewProgramaciones Then
            ViewState("HorarioSelect") = Nothing
            ViewState("Central") = Nothing
            ViewState("Hora") = Nothing
            ViewState("Minute") = Nothing
            ViewState("TipoDispositivo") = Nothing
            ViewState("NumeroDevice") = Nothing
            ViewState("Value") = Nothing

            Exit Sub
        End If
        If MultiViewBody.GetActiveView Is ViewEditDelete Then
            Dim Hsel As Object = ViewState("HorarioSelect")
            ' The edit/delete view needs a selected entry; without one the user is sent back to
            ' the list.
            If Not IsNumeric(Hsel) Then
                MultiViewBody.SetActiveView(ViewProgramaciones)
                Exit Sub
            End If

            Exit Sub
        End If


        If MultiViewBody.GetActiveView Is ViewSelectType Then
            LblTitle.Text = "Seleccionar tipo de dispositivo"
            Exit Sub
        End If


        If MultiViewBody.GetActiveView Is ViewSelectDevice Then
            ' Device selection only needs the device type, which is step 0.
            If Not ValidarViewState(0) Then
                Exit Sub
            End If
            LblTitle.Text = "Seleccionar dispositivo"
            Exit Sub
        End If

        ' All value editors share step 1: type, device and central must be set, and the central
        ' must still have room for the entry.
        If MultiViewBody.GetActiveView Is ViewEditValor Or MultiViewBody.GetActiveView Is ViewEditBarra Or MultiViewBody.GetActiveView Is ViewEditEtapas Or MultiViewBody.GetActiveView Is ViewRGB Then
            If Not ValidarViewState(1) Then
                Exit Sub
            End If


            LblTitle.Text = "Seleccionar Valor"
            Exit Sub
        End If


        If MultiViewBody.GetActiveView Is ViewEditHour Then
            If Not ValidarViewState(2) Then
                Exit Sub
            End If

            LblErrorHora.Visible = False

            LblTitle.Text = "Configurar Hora"
            ' Prefills the stored time when editing or coming back; otherwise it uses the current
            ' server time. Both are shown as zero-padded HH:MM, so hour 7 and minute 5 display as
            ' 07:05.
            Dim tmph As Object = ViewState("Hora")
            Dim tmpm As Object = ViewState("Minute")
            If IsNumeric(tmph) And IsNumeric(tmpm) Then
                TxtHora.Text = tmph.ToString.PadLeft(2, "0") + ":" + tmpm.ToString.PadLeft(2, "0")
            Else
                TxtHora.Text = Date.Now.Hour.ToString.PadLeft(2, "0") + ":" + Date.Now.Minute.ToString.ToString.PadLeft(2, "0")
            End If
            Exit Sub
        End If


        If MultiViewBody.GetActiveView Is ViewConfirmar Then
            ' Step 3 needs every key plus an in-range time. The confirmation control then
            ' previews, at index 0, the entry GenerarHorario would store.
            If Not ValidarViewState(3) Then
                Exit Sub
            End If



            LblTitle.Text = "Confirmar Cambios"

            CtrHorConfirmacion.Iniciar(GenerarHorario, 0)


            LblErrorHora.Visible = False

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Builds a Horario from the wizard keys and carries the type by offsetting the device index;
    ''' circuits pass unchanged, so scene 2 becomes 32 and climate unit 2 becomes 42. CByte fails on
    ''' a missing or oversized key. Both callers act from the confirmation step, which is reached
    ''' only after ValidarViewState(3).
    ''' </summary>
    Public Function GenerarHorario() As Horario
        Dim tmpTipo As Horario.Horarios_type = CByte(ViewState("TipoDispositivo"))
        Dim tmpIndex As Byte = CByte(ViewState("NumeroDevice"))
        Select Case tmpTipo
            Case Horario.Horarios_type.Condicionado
                tmpIndex += 40
            Case Horario.Horarios_type.Escena
                tmpIndex += 30
            Case Horario.Horarios_type.Especial
                tmpIndex += 50
        End Select

        Return New Horario(CByte(ViewState("Central")), CByte(ViewState("Hora")), CByte(ViewState("Minute")), tmpIndex, CByte(ViewState("Value")))
    End Function

    ''' <summary>
    ''' Checks wizard keys cumulatively up to step paso. Step 0 is the type; step 1 adds device,
    ''' central and free room in that central; step 2 adds the value; step 3 adds hour and minute.
    ''' Every failure switches the view itself, to the list or to ViewError when the central is
    ''' full, and returns False.
    ''' </summary>
    Private Function ValidarViewState(ByVal paso As Byte) As Boolean
        Dim val = ViewState("TipoDispositivo")

        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        If paso = 0 Then
            Return True
        End If

        val = ViewState("NumeroDevice")
        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If

        val = ViewState("Central")
        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        'Comprobar que en la central hay huecos para programar
        Dim CtrNum As Byte = ViewState("Central")
        ' Capacity example: a new entry whose central already has 12 entries reaches Hr 12 and
        ' fails, while 11 existing entries pass. When editing an entry of the same central, Hr
        ' starts at -1, so 12 entries including the edited one still pass.
        Dim Hr As Integer
        Dim Hsel As Object = ViewState("HorarioSelect")
        If IsNumeric(Hsel) AndAlso Tabla.Horarios(CInt(Hsel)).Central = CtrNum Then Hr = -1
        ' Counts the stored entries for this central, leaving out the entry being edited. Once the
        ' count passes 11, the error view is shown instead of continuing.
        For Each Hor In Tabla.Horarios
            If Hor.Central = CtrNum Then
                Hr += 1
                If Hr > 11 Then
                    MultiViewBody.SetActiveView(ViewError)
                    Return False
                End If
            End If
        Next Hor

        If paso = 1 Then
            Return True
        End If


        ' Value is checked only from step 2 on because it is chosen in the value views that come
        ' after step 1.
        val = ViewState("Value")
        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        If paso = 2 Then
            Return True
        End If


        val = ViewState("Hora")
        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        Dim mn As Integer
        ' Hour and minute are combined as HHMM. Example: 23 and 59 give 2359, the largest accepted
        ' value, while 24 and 0 give 2400 and are rejected.
        mn = CInt(val) * 100
        val = ViewState("Minute")
        If Not IsNumeric(val) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        mn += CInt(val)

        If mn > 2359 Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Lays out the page after all events have run. The list view fills the schedule pool and other
    ''' views remove it; the device pool is filled only on ViewSelectDevice. The method ends by
    ''' storing Tabla in Session, which is what carries edits to the next postback.
    ''' </summary>
    Private Sub Maniobras_Reloj_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        If MultiViewBody.ActiveViewIndex = 0 Then
            '----------------------------------------------------------------
            'Programaciones exsistentes
            '----------------------------------------------------------------
            MultViewTop.ActiveViewIndex = 0
            PaintHorariosControls()
        Else
            MultViewTop.ActiveViewIndex = 1

            '----------------------------------------------------------------
            ' Generar listado de circuitos para agregar equipo
            '----------------------------------------------------------------
            For j As Integer = 0 To CtrHorarios.Count() - 1
                Pan.Controls.Remove(CtrHorarios.Item(j))
            Next j
        End If

        ' The device pool shows only during device selection; in every other view all of its
        ' controls are removed.
        If Not (MultiViewBody.GetActiveView Is ViewSelectDevice) Then
            For j As Integer = 0 To CtrDevices.Count() - 1
                Pan.Controls.Remove(CtrDevices.Item(j))
            Next j
        Else
            Dim Pos As Integer = 0
            ' Once a device has been picked (see Device_Click), the selection list is skipped and
            ' the matching value editor opens.
            If IsNumeric(ViewState("Central")) And IsNumeric(ViewState("TipoDispositivo")) And IsNumeric(ViewState("NumeroDevice")) Then
                DialogValueShow()
            Else

                ' Pos counts the pool slots already used. It is shared across centrals, so devices
                ' of every central fill the pool one after another.
                If Me.DrpCentrales.SelectedIndex > 0 Then
                    CargaSelecctPant(Inst.Centrales(Me.DrpCentrales.SelectedIndex - 1), Pos)
                Else
                    For Each Ins In Inst.Centrales
                        CargaSelecctPant(Ins, Pos)
                    Next Ins
                End If
            End If

            ' Slots beyond Pos got nothing this request and are removed so that empty entries do
            ' not render.
            For i As Integer = Pos To CtrDevices.Count() - 1
                PanDv.Controls.Remove(CtrDevices.Item(i))
            Next i
        End If



        Session("HorariosData") = Tabla
    End Sub

    ''' <summary>
    ''' With a type already chosen, only that kind is listed; with none, circuits, scenes, climate
    ''' units and special functions follow in that order. Nothing is added once Pos reaches the pool
    ''' size, and each helper also stops there.
    ''' </summary>
    Private Sub CargaSelecctPant(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        If Pos < CtrDevices.Count Then
            If IsNumeric(ViewState("TipoDispositivo")) Then
                Select Case CByte(ViewState("TipoDispositivo"))
                    Case Horario.Horarios_type.Circuito
                        CargaSelecctCir(Cls, Pos)
                    Case Horario.Horarios_type.Condicionado
                        CargaSelecctCon(Cls, Pos)
                    Case Horario.Horarios_type.Escena
                        CargaSelecctEsc(Cls, Pos)
                    Case Horario.Horarios_type.Especial
                        CargaSelecctFun(Cls, Pos)
                End Select
            Else


                CargaSelecctCir(Cls, Pos)
                CargaSelecctEsc(Cls, Pos)
                CargaSelecctCon(Cls, Pos)
                CargaSelecctFun(Cls, Pos)
            End If
        End If



    End Sub

    ''' <summary>
    ''' With an equipment filter, only visible circuits whose Tipo equals the selected DrpEquipos
    ''' value are listed; without one, every visible circuit is.
    ''' </summary>
    Private Sub CargaSelecctCir(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        If Me.DrpEquipos.SelectedIndex > 0 Then


            For Each Dev In Cls.Circuitos
                If Pos >= CtrDevices.Count Then
                    Exit Sub
                End If

                If Dev.Tipo = Me.DrpEquipos.SelectedValue And Dev.Visible Then


                    CtrDevices.Item(Pos).Text = Dev.Nombre
                    CtrDevices.Item(Pos).ImageUrl = Dev.ImgEstado(1)
                    CtrDevices.Item(Pos).Central = Dev.CentralNumber
                    CtrDevices.Item(Pos).Index = Dev.Index
                    CtrDevices.Item(Pos).Tipo = Horario.Horarios_type.Circuito
                    Pos += 1
                End If
            Next Dev
        Else
            For Each Dev In Cls.Circuitos
                If Dev.Visible Then
                    If Pos >= CtrDevices.Count Then
                        Exit Sub
                    End If

                    CtrDevices.Item(Pos).Text = Dev.Nombre
                    CtrDevices.Item(Pos).ImageUrl = Dev.ImgEstado(1)
                    CtrDevices.Item(Pos).Central = Dev.CentralNumber
                    CtrDevices.Item(Pos).Index = Dev.Index
                    CtrDevices.Item(Pos).Tipo = Horario.Horarios_type.Circuito
                    Pos += 1
                End If

            Next Dev

        End If
    End Sub


    ''' <summary>
    ''' Scenes are listed with no visibility or DrpEquipos filtering, and the same holds for climate
    ''' units and special functions in the two methods below.
    ''' </summary>
    Private Sub CargaSelecctEsc(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Es In Cls.Escenas
            If Pos >= CtrDevices.Count Then
                Exit Sub
            End If

            CtrDevices.Item(Pos).Text = Es.Nombre
            CtrDevices.Item(Pos).ImageUrl = Es.Image
            CtrDevices.Item(Pos).Central = Es.CentralNumber
            CtrDevices.Item(Pos).Index = Es.Index
            CtrDevices.Item(Pos).Tipo = Horario.Horarios_type.Escena
            Pos += 1
        Next Es
    End Sub

    Private Sub CargaSelecctCon(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Es In Cls.Condicionados
            If Pos >= CtrDevices.Count Then
                Exit Sub
            End If

            CtrDevices.Item(Pos).Text = Es.Nombre
            CtrDevices.Item(Pos).ImageUrl = Es.ImgOn
            CtrDevices.Item(Pos).Central = Es.CentralNumber
            CtrDevices.Item(Pos).Index = Es.Index
            CtrDevices.Item(Pos).Tipo = Horario.Horarios_type.Condicionado
            Pos += 1
        Next Es
    End Sub

    Private Sub CargaSelecctFun(ByRef Cls As ClsCentral, ByRef Pos As Integer)
        For Each Es In Cls.UserFuncions
            If Pos >= CtrDevices.Count Then
                Exit Sub
            End If

            CtrDevices.Item(Pos).Text = Es.Nombre
            CtrDevices.Item(Pos).ImageUrl = Es.Image
            CtrDevices.Item(Pos).Central = Es.CentralNumber
            CtrDevices.Item(Pos).Index = Es.Index
            CtrDevices.Item(Pos).Tipo = Horario.Horarios_type.Especial
            Pos += 1
        Next Es
    End Sub


    ''' <summary>
    ''' Starts the add wizard from whatever the filters already pin down. A specific DrpSistemas
    ''' device is decoded as in ComprobarVisibilidad and jumps straight to the value editor; for
    ''' example, 1302 yields central 1, Especial, device 2. Otherwise a chosen central is preset,
    ''' and a chosen category sets the type and opens device selection. With no category, the user
    ''' picks the type first.
    ''' </summary>
    Protected Sub CmdNew_Click(sender As Object, e As ImageClickEventArgs) Handles CmdNew.Click
        If Me.DrpSistemas.SelectedIndex > 0 Then
            Dim nCtrs As Integer = 0
            Dim dispositivo As Integer = Me.DrpSistemas.SelectedValue
            Do While dispositivo > 999
                dispositivo -= 1000
                nCtrs += 1
            Loop
            ViewState("Central") = nCtrs
            If dispositivo >= 300 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Especial
                ViewState("NumeroDevice") = dispositivo - 300
            ElseIf dispositivo >= 200 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Condicionado
                ViewState("NumeroDevice") = dispositivo - 200
            ElseIf dispositivo >= 100 Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Escena
                ViewState("NumeroDevice") = dispositivo - 100
            Else
                ViewState("TipoDispositivo") = Horario.Horarios_type.Circuito
                ViewState("NumeroDevice") = dispositivo
            End If
            DialogValueShow()

            Exit Sub

        End If

        If Me.DrpCentrales.SelectedIndex > 0 Then
            ViewState("Central") = Me.DrpCentrales.SelectedIndex - 1
        End If

        If Me.DrpEquipos.SelectedIndex > 0 Then

            If (Me.DrpEquipos.SelectedIndex < (Me.DrpEquipos.Items.Count() - 3)) Then
                ViewState("TipoDispositivo") = Horario.Horarios_type.Circuito
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 1 Then
                '---------------------------------------------------------------------------
                ' Dispositivos Especiales
                '---------------------------------------------------------------------------
                ViewState("TipoDispositivo") = Horario.Horarios_type.Especial
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 2 Then
                '---------------------------------------------------------------------------
                ' Clima
                '---------------------------------------------------------------------------
                ViewState("TipoDispositivo") = Horario.Horarios_type.Condicionado
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 3 Then
                '---------------------------------------------------------------------------
                ' Escenas
                '---------------------------------------------------------------------------
                ViewState("TipoDispositivo") = Horario.Horarios_type.Escena
            End If


            MultiViewBody.SetActiveView(ViewSelectDevice)
            Exit Sub

        End If

        MultiViewBody.SetActiveView(ViewSelectType)
    End Sub

    ''' <summary>
    ''' Opens the value editor that fits the device. Digital circuits and climate units get the
    ''' on/off list; Stores, RGBW and UVA get the percentage bar; RGB gets the button grid; the
    ''' TempAcum types get a stage list; other circuits get the numeric field. A stored Value
    ''' preselects the editor, so editing reopens at the saved value.
    ''' </summary>
    Private Sub DialogValueShow()
        Dim nCtr As Object = ViewState("Central")
        Dim nTipo As Object = ViewState("TipoDispositivo")
        Dim nDevice As Object = ViewState("NumeroDevice")

        Dim Cir As ClsCircuito
        ' Missing keys send the user to the list. The SetActiveView after the Select also runs
        ' when the type matches none of the cases below.
        If Not IsNumeric(nCtr) Or Not IsNumeric(nTipo) Or Not IsNumeric(nDevice) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
        Else
            Dim CtrNum As Integer = ViewState("Central")
            Dim Tpd As Horario.Horarios_type = CByte(ViewState("TipoDispositivo"))
            Dim NumDev As Integer = ViewState("NumeroDevice")
            Dim Value As Byte = 0
            If IsNumeric(ViewState("Value")) Then
                Value = CInt(ViewState("Value"))
            End If

            Select Case Tpd

                Case Horario.Horarios_type.Circuito
                    ' The circuit is looked up directly, so Central and NumeroDevice must index
                    ' existing entries in Inst.
                    Cir = Inst.Centrales(CtrNum).Circuitos(NumDev)
                    If Cir.IsDigital Then
                        DigitalDialgo(Value)
                    Else

                        Select Case Cir.Tipo
                            Case (ClsCircuito.TiposCircuitos.Stores) 'barra
                                BarraDialgo(Value)

                            Case (ClsCircuito.TiposCircuitos.RGB)
                                MultiViewBody.SetActiveView(ViewRGB)
                            Case (ClsCircuito.TiposCircuitos.RGBW)
                                BarraDialgo(Value)
                            Case (ClsCircuito.TiposCircuitos.UVA)
                                BarraDialgo(Value)
                            Case ClsCircuito.TiposCircuitos.TempAcumM
                                EtapasDialgo(3, Value)
                            Case (ClsCircuito.TiposCircuitos.TempAcumM2)
                                EtapasDialgo(2, Value)
                            Case (ClsCircuito.TiposCircuitos.TempAcumM3)
                                EtapasDialgo(3, Value)
                            Case Else 'MultiStop
                                ValorDialogo()
                        End Select
                    End If
                    Exit Sub
                Case Horario.Horarios_type.Condicionado
                    ' Climate units are scheduled with the same two-choice on/off list as digital
                    ' circuits.
                    DigitalDialgo(Value)
                    Exit Sub
                Case Horario.Horarios_type.Escena
                    ' Scenes and special functions take no value from the user: a fixed 66 is
                    ' stored and the time step follows.
                    ViewState("Value") = 66

                    MultiViewBody.SetActiveView(ViewEditHour)
                    Exit Sub
                Case Horario.Horarios_type.Especial
                    ViewState("Value") = 66
                    MultiViewBody.SetActiveView(ViewEditHour)
                    Exit Sub
            End Select
        End If
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    ''' <summary>
    ''' The bar shows 100 minus the stored value, and CmdOkBarra stores 100 minus the entry, so the
    ''' two stay inverse. A stored 30 displays as 70, and entering 70 stores 30 again.
    ''' </summary>
    Private Sub BarraDialgo(Optional Value As Byte = 0)
        TxtBarra.Text = 100 - Value.ToString
        MultiViewBody.SetActiveView(ViewEditBarra)
    End Sub

    ''' <summary>
    ''' Reuses the stage dropdown as an on/off choice and rebuilds it only when it does not already
    ''' hold two items. The index is the value (0 Desactivar, 1 Activar), and CmdOkEtapas stores
    ''' SelectedIndex back.
    ''' </summary>
    Private Sub DigitalDialgo(Optional Value As Byte = 0)
        If Not DrpValoresEtapas.Items.Count = 2 Then
            DrpValoresEtapas.Items.Clear()
            DrpValoresEtapas.Items.Add("Desactivar")
            DrpValoresEtapas.Items.Add("Activar")
        End If
        DrpValoresEtapas.SelectedIndex = Value
        MultiViewBody.SetActiveView(ViewEditEtapas)
    End Sub

    ''' <summary>
    ''' Builds Etapas + 1 choices. For example, 3 gives Desactivar, Activar 1/3, 2/3 and 3/3, which
    ''' are values 0..3. Value must be a valid index into that list.
    ''' </summary>
    Private Sub EtapasDialgo(Etapas As Byte, Optional Value As Byte = 0)
        If DrpValoresEtapas.Items.Count <> Etapas + 1 Then
            DrpValoresEtapas.Items.Clear()
            DrpValoresEtapas.Items.Add("Desactivar")
            For i As Integer = 1 To Etapas
                DrpValoresEtapas.Items.Add("Activar " + i.ToString + "/" + Etapas.ToString)
            Next
        End If


        DrpValoresEtapas.SelectedIndex = Value
        MultiViewBody.SetActiveView(ViewEditEtapas)
    End Sub

    ''' <summary>
    ''' Loads the selected entry into the wizard keys and opens its value editor. HorarioSelect
    ''' stays set, so confirming later replaces this entry instead of adding a second one.
    ''' </summary>
    Private Sub CmdEditHorario(control As List)
        Dim Hor As Horario = Tabla.Horarios(ViewState("HorarioSelect"))
        ViewState("Central") = Hor.Central
        ViewState("Hora") = Hor.Hora
        ViewState("Minute") = Hor.Minuto
        ViewState("TipoDispositivo") = Hor.Tipo
        ViewState("NumeroDevice") = Hor.Device_Index
        ViewState("Value") = Hor.Value
        DialogValueShow()
    End Sub

    ''' <summary>
    ''' Removing by position shifts later entries down. Switching to the list then clears
    ''' HorarioSelect, so the old position is not reused.
    ''' </summary>
    Private Sub CmdDeleteHorario(control As List)
        Dim index As Integer = ViewState("HorarioSelect")
        Tabla.Horarios.RemoveAt(index)
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    ''' <summary>
    ''' Every back and cancel button returns to the list, which clears the wizard keys through
    ''' ActiveViewChanged.
    ''' </summary>
    Protected Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdBackValor.Click, CmdBackBarra.Click, CmdBackRGB.Click, CmdBacklHour.Click, CmdBackEtapas.Click, CmdCancelView3.Click, CmdCancelView2.Click, CmdCancelView1.Click, CmdCancelar.Click
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

    ''' <summary>
    ''' The type-choice buttons only set TipoDispositivo. PreRender then fills the device list with
    ''' that kind.
    ''' </summary>
    Protected Sub CmdAddCirHorario(ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Circuito
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub

    Protected Sub CmdAddConHorario(ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Condicionado
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub
    Protected Sub CmdAddEscHorario(ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Escena
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub
    Protected Sub CmdAddFunHorario(ctr As List)
        ViewState("TipoDispositivo") = Horario.Horarios_type.Especial
        MultiViewBody.SetActiveView(ViewSelectDevice)
    End Sub

    ''' <summary>
    ''' Requires a session user with the Horarios permission. Splits Tabla by central index and
    ''' writes each central's list through the master page, including an empty list for a central
    ''' with no entries. It then redirects to the schedules menu.
    ''' </summary>
    Private Sub GuardarDatos()
        Dim Usr As ClsUser = TryCast(Session("Usuario"), ClsUser)
        If Usr Is Nothing OrElse Usr.Horarios = False Then
            Response.Redirect("~/Control/Default.aspx")
        End If
        Dim Ms As SiteMaster = Master
        For j As Integer = 0 To Inst.Centrales.Count() - 1

            Dim Lst As New List(Of Horario)
            For Each Hor In Tabla.Horarios
                If Hor.Central = j Then
                    Lst.Add(Hor)
                End If
            Next

            Ms.WriteEventosHorarios(j, Lst)
        Next j

        Response.Redirect("~/Setting/Menu-Horarios.aspx")
    End Sub

    Protected Sub CmdSaveDown_Click(sender As Object, e As EventArgs) Handles CmdSaveDown.Click
        GuardarDatos()
    End Sub
    Protected Sub CmdSave_Click(sender As Object, e As ImageClickEventArgs) Handles CmdSave.Click
        GuardarDatos()
    End Sub

    Protected Sub DrpEquipos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DrpEquipos.SelectedIndexChanged
        CalculoDrpSistemas()
    End Sub

    Protected Sub DrpCentrales_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DrpCentrales.SelectedIndexChanged
        CalculoDrpSistemas()
    End Sub

    ''' <summary>
    ''' Rebuilds the device dropdown after either filter changes, so its choices belong to the
    ''' selected central and category. Item 0 is always the catch-all.
    ''' </summary>
    Private Sub CalculoDrpSistemas()
        If Me.DrpCentrales.SelectedIndex = 0 Then
            ListaDispositivosCompleta()
            Exit Sub
        End If
        Me.DrpSistemas.Items.Clear()
        Me.DrpSistemas.Items.Add("Todos los equipos")
        AddCentralList(Inst.Centrales(Me.DrpCentrales.SelectedIndex - 1))
    End Sub

    Private Sub ListaDispositivosCompleta()
        Me.DrpSistemas.Items.Clear()
        Me.DrpSistemas.Items.Add("Todos los equipos")
        For Each Cen In Inst.Centrales
            AddCentralList(Cen)
        Next Cen
    End Sub

    ''' <summary>
    ''' Uses the same DrpEquipos layout as ComprobarVisibilidad and CmdNew_Click, so the count and
    ''' order of its last three items have to stay in step across all three.
    ''' </summary>
    Private Sub AddCentralList(ctr As ClsCentral)
        If Me.DrpEquipos.SelectedIndex > 0 Then
            If Me.DrpEquipos.SelectedIndex < Me.DrpEquipos.Items.Count() - 3 Then
                CircuitoToDrp(ctr)
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 1 Then
                EspecialToDrp(ctr)
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 2 Then
                CondicionadoToDrp(ctr)
            ElseIf Me.DrpEquipos.SelectedIndex = Me.DrpEquipos.Items.Count() - 3 Then
                EscenaToDrp(ctr)
            End If
        Else
            CircuitoToDrp(ctr)
            EscenaToDrp(ctr)
            CondicionadoToDrp(ctr)
            EspecialToDrp(ctr)
        End If
    End Sub

    Private Sub CircuitoToDrp(ctr As ClsCentral)
        For Each Cir In ctr.Circuitos
            If Cir.Visible Then
                ' This is the value encoding that ComprobarVisibilidad and CmdNew_Click read back:
                ' central * 1000 + index, plus 100, 200 or 300 in the methods below. For example,
                ' circuit 7 of central 1 is 1007, and scene 7 of central 1 is 1107.
                Dim Item As New ListItem(Cir.Nombre, CStr(Cir.CentralNumber * 1000 + Cir.Index))
                Me.DrpSistemas.Items.Add(Item)
            End If
        Next Cir
    End Sub

    Private Sub EscenaToDrp(ctr As ClsCentral)
        For Each Es In ctr.Escenas
            Dim Item As New ListItem(Es.Nombre, CStr(Es.CentralNumber * 1000 + Es.Index + 100))
            Me.DrpSistemas.Items.Add(Item)
        Next Es
    End Sub

    Private Sub CondicionadoToDrp(ctr As ClsCentral)
        For Each Con In ctr.Condicionados
            Dim Item As New ListItem(Con.Nombre, CStr(Con.CentralNumber * 1000 + Con.Index + 200))
            Me.DrpSistemas.Items.Add(Item)
        Next Con
    End Sub

    Private Sub EspecialToDrp(ctr As ClsCentral)
        For Each Es In ctr.UserFuncions
            Dim Item As New ListItem(Es.Nombre, CStr(Es.CentralNumber * 1000 + Es.Index + 300))
            Me.DrpSistemas.Items.Add(Item)
        Next Es
    End Sub
#End Region

#Region "Selección tiempo"
    ''' <summary>
    ''' Parses HH:MM by stripping the colon, so 7:05 and 0705 both become 705. Dividing by 100 into
    ''' a Byte rounds to the nearest value, so the next line steps back when it rounded up: 859 /
    ''' 100 = 8.59 rounds to 9, 900 &gt; 859 gives 8, and minutes are 59. Strings of two characters
    ''' or fewer are rejected, and so are minutes of 60 or more.
    ''' </summary>
    Protected Sub CmdOkHour_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkHour.Click
        Dim tmp As String = Replace(Me.TxtHora.Text, ":", "")

        If Not IsNothing(tmp) Then
            If IsNumeric(tmp) And tmp.Length > 2 Then
                Dim time As Integer = CInt(tmp)

                If time <= 2359 Then

                    Dim Horas As Byte = time / 100
                    If Horas * 100 > time Then Horas -= 1
                    Dim Minutos As Byte = time - Horas * 100
                    If Minutos < 60 Then
                        ViewState("Hora") = Horas
                        ViewState("Minute") = Minutos
                        MultiViewBody.SetActiveView(ViewConfirmar)
                        Exit Sub
                    End If
                End If
            End If

        End If
        ' Runs only when the time was not accepted.
        LblErrorHora.Visible = True
    End Sub
#End Region

#Region "Selección valor"
    ''' <summary>
    ''' The selected index is the stored value for both the on/off list and the stage list.
    ''' </summary>
    Protected Sub CmdOkEtapas_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkEtapas.Click
        ViewState("Value") = DrpValoresEtapas.SelectedIndex
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    ''' <summary>
    ''' Only 0..100 is accepted; other input leaves the view unchanged with no message.
    ''' </summary>
    Protected Sub CmdOkBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkBarra.Click
        If IsNumeric(Me.TxtBarra.Text) AndAlso CDbl(Me.TxtBarra.Text) >= 0 AndAlso CDbl(Me.TxtBarra.Text) <= 100 Then
            Dim val As Byte = 100 - CInt(TxtBarra.Text)
            ViewState("Value") = val
            MultiViewBody.SetActiveView(ViewEditHour)
        End If
    End Sub
    ''' <summary>
    ''' The shortcut buttons store the extremes directly, 100 and 0, skipping the inversion used for
    ''' typed input.
    ''' </summary>
    Protected Sub CmdUpBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdUpBarra.Click
        ViewState("Value") = 100
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub
    Protected Sub CmdDownBarra_Click(sender As Object, e As ImageClickEventArgs) Handles CmdDownBarra.Click
        ViewState("Value") = 0
        MultiViewBody.SetActiveView(ViewEditHour)
    End Sub

    ''' <summary>
    ''' Turns typed text into a byte value based on the circuit type, after stripping units and
    ''' spaces and turning dots into commas. Scalings: TempP 21.5 gives 215 - 150 = 65, PressA 1500
    ''' gives 150, MCPB 12000 gives 120, and other types keep the number. Out-of-range input resets
    ''' the text to the device's ValueText() and stays in this view. Non-numeric input redisplays
    ''' through ValorDialogo.
    ''' </summary>
    Protected Sub CmdOkValor_Click(sender As Object, e As ImageClickEventArgs) Handles CmdOkValor.Click
        Dim valor As String
        valor = TxtValor.Text
        valor = valor.Replace("ºC", "")
        valor = valor.Replace("%", "")
        valor = valor.Replace(" ", "")
        valor = valor.Replace(".", ",")

        ' The device has to be a circuit, since this editor is opened only through ValorDialogo
        ' from the circuit branch of DialogValueShow or from this handler.
        Dim CtrNum As Byte = CInt(ViewState("Central"))
        Dim NumDev As Byte = CInt(ViewState("NumeroDevice"))
        Dim Device As ClsCircuito = Inst.Centrales(CtrNum).Circuitos(NumDev)
        If IsNumeric(valor) Then
            Dim range As Double = Convert.ToDouble(valor)
            Dim mvalor As Byte
            Select Case Device.Tipo
                Case ClsCircuito.TiposCircuitos.TempAcumC
                    If range >= 0 And range <= 220 Then
                        mvalor = range
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case ClsCircuito.TiposCircuitos.TempP
                    If range < 32.1 And range > 14.90000000000001 Then
                        mvalor = Math.Max(0.0, range * 10 - 150)
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case ClsCircuito.TiposCircuitos.HumA
                    If range >= 0 And range < 101 Then
                        mvalor = range
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case ClsCircuito.TiposCircuitos.Co2A
                    If range >= 0 And range < 201 Then
                        mvalor = range
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case ClsCircuito.TiposCircuitos.PressA
                    If range >= 0 And range < 2001 Then
                        mvalor = range / 10
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case ClsCircuito.TiposCircuitos.MCPB
                    If range >= 0 And range < 20001 Then
                        mvalor = range / 100
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

                Case Else
                    If range >= 0 And range < 241 Then
                        mvalor = range
                    Else
                        TxtValor.Text = Device.ValueText()
                        Exit Sub
                    End If

            End Select
            ViewState("Value") = mvalor
            MultiViewBody.SetActiveView(ViewEditHour)
            Exit Sub
        End If
        ValorDialogo()

    End Sub

    ''' <summary>
    ''' Fills the numeric editor with the circuit's ValueText for the current value. An empty text,
    ''' or a device that Inst.CircuitExit rejects, sends the user back to the list.
    ''' </summary>
    Private Sub ValorDialogo()
        If Not IsNumeric(ViewState("Central")) Or Not IsNumeric(ViewState("NumeroDevice")) Then
            MultiViewBody.SetActiveView(ViewProgramaciones)
            Exit Sub
        End If
        Dim CtrNum As Byte = ViewState("Central")
        Dim NumDev As Byte = ViewState("NumeroDevice")
        Dim value As Byte = 0

        If IsNumeric(ViewState("Value")) Then
            value = ViewState("Value")
        End If
        If Inst.CircuitExit(CtrNum, NumDev) Then
            Dim Max As String = Inst.Centrales(CtrNum).Circuitos(NumDev).ValueText(value)

            If Max = "" Then
                MultiViewBody.SetActiveView(ViewProgramaciones)

            Else
                MultiViewBody.SetActiveView(ViewEditValor)
                TxtValor.Text = Max
            End If

        Else
            MultiViewBody.SetActiveView(ViewProgramaciones)
        End If

    End Sub

    ''' <summary>
    ''' Writes the wizard result into Tabla. An edit first removes the original at HorarioSelect, so
    ''' it becomes a remove plus an add. Nothing goes beyond Session until GuardarDatos runs.
    ''' </summary>
    Protected Sub CmdConfirmar_Click(sender As Object, e As EventArgs) Handles CmdConfirmar.Click
        Dim tmp As Object = ViewState("HorarioSelect")
        If IsNumeric(tmp) Then
            Dim ind As Integer = tmp
            Tabla.Horarios.RemoveAt(ind)
        End If
        Tabla.Add(GenerarHorario())
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub
#End Region

#Region "Dialogo de error"
    ''' <summary>
    ''' Returning to the list from the full-central error also clears the wizard keys.
    ''' </summary>
    Protected Sub CmdErrorOk_Click(sender As Object, e As EventArgs) Handles CmdErrorOk.Click
        MultiViewBody.SetActiveView(ViewProgramaciones)
    End Sub

#End Region

    ''' <summary>
    ''' RGB choices need no further editing: the button's number is stored as Value and the time
    ''' step follows. The off button stores 0, the numbered buttons 1..30, and the random button
    ''' 199.
    ''' </summary>
    Protected Sub RGBValue(val As Byte)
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

    ''' <summary>
    ''' Collects the pooled controls from Pan and PanDv and attaches their Click handlers on every
    ''' request, because handlers added at runtime are not kept across postbacks. On a postback,
    ''' Tabla comes from Session. On the first request, the central dropdown and Tabla are built
    ''' from each central's stored events, and then the device dropdown is filled.
    ''' </summary>
    Private Sub Maniobras_Reloj_Init(sender As Object, e As EventArgs)
        For Each Ctr As Control In Pan.Controls
            If TypeOf Ctr Is CtrHorario Then
                AddHandler CType(Ctr, CtrHorario).Click, AddressOf Horario_Click
                CtrHorarios.Add(Ctr)
            End If
        Next Ctr
        For Each Ctr As Control In PanDv.Controls
            If TypeOf Ctr Is List Then
                AddHandler CType(Ctr, List).Click, AddressOf Device_Click
                CtrDevices.Add(Ctr)
            End If
        Next Ctr
        ' These list buttons pass the clicked control to their handlers. The handlers ignore it
        ' and act on the ViewState keys.
        AddHandler ListEdit.Click, AddressOf CmdEditHorario
        AddHandler ListDelete.Click, AddressOf CmdDeleteHorario
        AddHandler LstSelectCir.Click, AddressOf CmdAddCirHorario
        AddHandler LstSelectCondicionado.Click, AddressOf CmdAddConHorario
        AddHandler LstSelectEscena.Click, AddressOf CmdAddEscHorario
        AddHandler LstSelectFunEsp.Click, AddressOf CmdAddFunHorario

        If IsPostBack Then
            Tabla = Session("HorariosData")
            Exit Sub
        End If
        Dim Ms As SiteMaster = Master
        Tabla = New ClsHorarios
        DrpCentrales.Items.Add("Todos")
        For j As Integer = 0 To Inst.Centrales.Count() - 1
            DrpCentrales.Items.Add(Inst.Centrales(j).Nombre)
            Tabla.Horarios.AddRange(Ms.ReadEventosHorarios(j))
        Next j
        ListaDispositivosCompleta()
    End Sub

    ''' <summary>
    ''' Access check: without a session user holding the Horarios permission, the request is
    ''' redirected with endResponse False plus CompleteRequest, so no ThreadAbortException is
    ''' raised.
    ''' </summary>
    Private Sub Maniobras_Reloj_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim Usr As ClsUser = TryCast(Session("Usuario"), ClsUser)
        If Usr Is Nothing OrElse Usr.Horarios = False Then
            Response.Redirect("~/Control/Default.aspx", False)
            Context.ApplicationInstance.CompleteRequest()
            Exit Sub
        End If

    End Sub

End Class
