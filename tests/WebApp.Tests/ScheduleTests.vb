Imports System.Globalization

' The schedules: day timetables, clock events, special days, enable flags, clocks and the schedules menu.
Public Class ScheduleTests

    ' The entries an editor lists, in order ("07:30 Luz Salon Activar").
    Private Shared Function Entries(b As Browser) As List(Of String)
        ' An entry is a "hh:mm" time followed by its CtrHorario button and the text before the
        ' next tag; Trim drops the trailing spaces.
        Return Regex.Matches(b.Html, "(\d\d:\d\d)\s*<input[^>]*CtrHorario\d+\$Cmd""[^>]*>\s*([^<]*)<").Cast(Of Match)() _
            .Select(Function(m) (m.Groups(1).Value & " " & m.Groups(2).Value).Trim()).ToList()
    End Function

    ' Adds an entry for the device chosen in DrpSistemas (central*1000 + index, +100 scene, +200 climate);
    ' etapa answers the on/off dialog of digital circuits and climate units.
    Private Shared Sub AddEntry(b As Browser, device As String, hora As String, Optional etapa As String = Nothing)
        ' By that coding "1000" is controller 1 circuit 0, "1100" controller 1 scene 0 and "200"
        ' controller 0 climate 0.
        b.Choose("DrpSistemas", device)
        b.ClickImage("CmdNew")
        ' Scenes have no on/off dialog, so etapa is left Nothing for them.
        If etapa IsNot Nothing Then b.Post("DrpValoresEtapas", etapa, "CmdOkEtapas.x", "5", "CmdOkEtapas.y", "5")
        b.Post("TxtHora", hora, "CmdOkHour.x", "5", "CmdOkHour.y", "5")
        b.Click("CmdConfirmar")
        ' Choosing all devices again lets Entries see every entry, not only the device just added.
        b.Choose("DrpSistemas", "Todos los equipos")
    End Sub

    Private Shared Sub DeleteAll(b As Browser)
        ' The first listed entry is deleted until Entries finds none.
        While Entries(b).Count > 0
            b.ClickImage("CtrHorario1$Cmd")
            b.ClickImage("ListDelete$Cmd")
        End While
    End Sub

    ' Day timetable: save, tick the days, write them.
    Private Shared Sub SaveToDays(b As Browser, ParamArray days As Integer())
        ' CmdSave opens the day ticks, and CmdGuardarTodo writes the timetable to every ticked
        ' day.
        b.ClickImage("CmdSave")
        For Each d In days
            b.ClickImage("CrtCheck" & d & "$Cmd")
        Next
        b.Click("CmdGuardarTodo")
    End Sub

    ' Picks the n-th selectable day of the special-day calendar and confirms it; returns the date as listed.
    Private Shared Function PickDay(b As Browser, n As Integer) As String
        ' Selectable days are __doPostBack links to Calendar1 whose argument is a day count; n
        ' counts from 0 in page order.
        Dim day = Regex.Matches(b.Html, "__doPostBack\('([^']*Calendar1)','(\d+)'\)")(n)
        b.Post("__EVENTTARGET", day.Groups(1).Value, "__EVENTARGUMENT", day.Groups(2).Value)
        b.Click("CmdDateOk")
        b.Click("CmdConfirmar")
        ' The date is rebuilt from that count; 7305 gives "01/01/2020", and the invariant culture
        ' keeps the slashes.
        Return New DateTime(2000, 1, 1).AddDays(CInt(day.Groups(2).Value)).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub DayTimetableIsEditedAndSavedToTheTickedDays()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Seleccion_dias.aspx")
        Assert.Contains("Horarios.aspx?Dia=5", b.Html)
        b.Open("/Setting/Horarios.aspx?Dia=5")
        Try
            b.ClickImage("CmdNew")
            ' Instead of DrpSistemas, the circuit is picked from the list the New button opens.
            b.ClickImage("LstSelectCir$Cmd")
            b.ClickImage("List101$Cmd")
            b.Post("DrpValoresEtapas", "Activar", "CmdOkEtapas.x", "5", "CmdOkEtapas.y", "5")
            b.Post("TxtHora", "07:30", "CmdOkHour.x", "5", "CmdOkHour.y", "5")
            b.Click("CmdConfirmar")
            AddEntry(b, "100", "09:00")
            ' Entries are listed by time.
            Assert.Equal({"07:30 Luz Salon Activar", "09:00 Cine Activar"}, Entries(b))
            b.ClickImage("CtrHorario1$Cmd")
            b.ClickImage("ListEdit$Cmd")
            b.Post("DrpValoresEtapas", "Desactivar", "CmdOkEtapas.x", "5", "CmdOkEtapas.y", "5")
            ' The hour box must still show the entry's old 07:30 before the new time is typed.
            Assert.Contains("value=""07:30""", b.Html)
            b.Post("TxtHora", "06:15", "CmdOkHour.x", "5", "CmdOkHour.y", "5")
            b.Click("CmdConfirmar")
            ' 06:15 still sorts first, so CtrHorario2 is the Cine entry.
            b.ClickImage("CtrHorario2$Cmd")
            b.ClickImage("ListDelete$Cmd")
            Assert.Equal({"06:15 Luz Salon Desactivar"}, Entries(b))
            ' The timetable is written to days 5 and 6; reopening day 6 proves the copy.
            SaveToDays(b, 5, 6)
            Assert.Equal("/Setting/Menu-Horarios.aspx", b.Url.AbsolutePath)
            b.Open("/Setting/Horarios.aspx?Dia=6")
            Assert.Equal({"06:15 Luz Salon Desactivar"}, Entries(b))
        Finally
            ' Day 6 is emptied and the empty timetable written back to both days.
            b.Open("/Setting/Horarios.aspx?Dia=6")
            DeleteAll(b)
            SaveToDays(b, 5, 6)
        End Try
    End Sub

    <Fact>
    Public Sub BadTimeShowsTheErrorAndAddsNothing()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Horarios.aspx?Dia=0")
        b.Choose("DrpSistemas", "100")
        b.ClickImage("CmdNew")
        ' Each of these is refused: hour 25, minute 75, and a time with no colon.
        For Each bad In {"25:70", "12:75", "7"}
            b.Post("TxtHora", bad, "CmdOkHour.x", "5", "CmdOkHour.y", "5")
            Assert.Contains("Hora incorrecta", b.Text())
        Next
        ' Backing out of the hour dialog must add nothing.
        b.ClickImage("CmdBacklHour")
        Assert.Empty(Entries(b))
    End Sub

    <Fact>
    Public Sub ClockEventsAreEditedSavedAndReopened()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Maniobras-Reloj.aspx")
        Try
            AddEntry(b, "100", "09:00")
            AddEntry(b, "1000", "22:00", "Activar")
            AddEntry(b, "200", "08:00", "Activar")
            ' Entries sort by time, not by the order they were added.
            Assert.Equal({"08:00 Clima Salon Activar", "09:00 Cine Activar", "22:00 Luz Dormitorio Activar"}, Entries(b))
            ' CtrHorario2 is Cine, moved from 09:00 to 10:00; CtrHorario1 is then the climate
            ' entry, which is deleted.
            b.ClickImage("CtrHorario2$Cmd")
            b.ClickImage("ListEdit$Cmd")
            b.Post("TxtHora", "10:00", "CmdOkHour.x", "5", "CmdOkHour.y", "5")
            b.Click("CmdConfirmar")
            b.ClickImage("CtrHorario1$Cmd")
            b.ClickImage("ListDelete$Cmd")
            b.ClickImage("CmdSave")
            Assert.Equal("/Setting/Menu-Horarios.aspx", b.Url.AbsolutePath)
            b.Open("/Setting/Maniobras-Reloj.aspx")
            Assert.Equal({"10:00 Cine Activar", "22:00 Luz Dormitorio Activar"}, Entries(b))
        Finally
            b.Open("/Setting/Maniobras-Reloj.aspx")
            DeleteAll(b)
            b.ClickImage("CmdSave")
        End Try
    End Sub

    <Fact>
    Public Sub ClockEventsStopAtTwelvePerController()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Maniobras-Reloj.aspx")
        ' Twelve scene events fill controller 0, 10:00 to 10:11; one for controller 1 still fits
        ' because the limit is per controller.
        For i = 0 To 11
            AddEntry(b, "100", "10:" & i.ToString("00"))
        Next
        AddEntry(b, "1100", "23:00")
        b.Choose("DrpSistemas", "100")
        b.ClickImage("CmdNew")
        ' A thirteenth event for controller 0 must be refused with the no-free-slots message.
        Assert.Contains("No quedan huecos libres", b.Text())
        b.Click("CmdErrorOk")
        b.Choose("DrpSistemas", "Todos los equipos")
        ' 12 entries for controller 0 plus 1 for controller 1 make 13.
        Assert.Equal(13, Entries(b).Count)
        ' Editing an entry while full is allowed and keeps the count; 09:30 then sorts first.
        b.ClickImage("CtrHorario1$Cmd")
        b.ClickImage("ListEdit$Cmd")
        b.Post("TxtHora", "09:30", "CmdOkHour.x", "5", "CmdOkHour.y", "5")
        b.Click("CmdConfirmar")
        Assert.Equal("09:30 Cine Activar", Entries(b)(0))
        Assert.Equal(13, Entries(b).Count)
    End Sub

    <Theory>
    <InlineData("/Setting/Horarios.aspx?Dia=0")>
    <InlineData("/Setting/Maniobras-Reloj.aspx")>
    Public Sub FiltersShowOnlyMatchingEntries(page As String)
        Dim b = Browser.LoggedIn()
        b.Open(page)
        AddEntry(b, "0", "07:00", "Activar")
        AddEntry(b, "100", "09:00")
        AddEntry(b, "1100", "22:00")
        ' DrpEquipos filters by kind: "0" shows circuits, "100" scenes of either controller, and
        ' "-1" clears the filter.
        b.Choose("DrpEquipos", "0")
        Assert.Equal({"07:00 Luz Salon Activar"}, Entries(b))
        b.Choose("DrpEquipos", "100")
        Assert.Equal({"09:00 Cine Activar", "22:00 Dormir Activar"}, Entries(b))
        b.Choose("DrpEquipos", "-1")
        ' DrpCentrales filters by controller, and DrpSistemas then narrows the list to one device.
        b.Choose("DrpCentrales", "Planta alta")
        Assert.Equal({"22:00 Dormir Activar"}, Entries(b))
        b.Choose("DrpCentrales", "Todos")
        b.Choose("DrpSistemas", "100")
        Assert.Equal({"09:00 Cine Activar"}, Entries(b))
    End Sub

    <Fact>
    Public Sub SpecialDaysAreAddedChangedDeletedAndSaved()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Dia_Especial.aspx?Dia=1")
        Try
            b.ClickImage("CmdNew")
            Dim first = PickDay(b, 0)
            b.ClickImage("CmdNew")
            Dim second = PickDay(b, 1)
            Assert.Contains(first, b.Text())
            Assert.Contains(second, b.Text())
            ' List0 is the first listed day.
            b.ClickImage("List0$Cmd")
            b.ClickImage("ListEdit$Cmd")
            ' The asserts require that only the changed date survives, so after this edit List0 is
            ' the entry that was not changed.
            Dim changed = PickDay(b, 3)
            b.ClickImage("List0$Cmd")
            b.ClickImage("ListDelete$Cmd")
            b.ClickImage("CmdSave")
            b.Open("/Setting/Dia_Especial.aspx?Dia=1")
            Assert.Contains(changed, b.Text())
            Assert.DoesNotContain(first, b.Text())
            Assert.DoesNotContain(second, b.Text())
        Finally
            b.Open("/Setting/Dia_Especial.aspx?Dia=1")
            ' Days are deleted from the top until no List0 button remains, and the empty list is
            ' saved.
            While b.Html.Contains("$List0$Cmd")
                b.ClickImage("List0$Cmd")
                b.ClickImage("ListDelete$Cmd")
            End While
            b.ClickImage("CmdSave")
        End Try
    End Sub

    <Fact>
    Public Sub UntickedDeviceStaysUnticked()
        Dim b = Browser.LoggedIn()
        ' The lambda reads the tick button again on each call, so it sees the page now open.
        Dim image = Function() b.Input("CrtCheck$Cmd")
        b.Open("/Setting/EnableHorarios.aspx")
        Assert.Contains("Luz Salon", b.Text())
        Assert.Contains("CheckOn.png", image())
        b.ClickImage("CrtCheck$Cmd")
        b.ClickImage("CmdSave")
        Try
            b.Open("/Setting/EnableHorarios.aspx")
            Assert.Contains("checkoff.png", image())
        Finally
            ' Clicking the unticked button ticks it again, and saving restores the device.
            b.ClickImage("CrtCheck$Cmd")
            b.ClickImage("CmdSave")
        End Try
    End Sub

    <Fact>
    Public Sub ClocksShowAndSynchronise()
        Dim b = Browser.LoggedIn()
        Dim gap = Function()
                      ' Collects each controller's shown time; exactly two must be found.
                      Dim t = Regex.Matches(b.Text(), "(Planta baja|Planta alta) \d\d/\d\d/\d{4} (\d{1,2}:\d\d:\d\d)").Cast(Of Match)() _
                          .Select(Function(m) TimeSpan.Parse(m.Groups(2).Value)).ToList()
                      Assert.Equal(2, t.Count)
                      ' Rounding to whole minutes absorbs the seconds that pass while the page is
                      ' read.
                      Return Math.Round((t(0) - t(1)).TotalMinutes)
                  End Function
        b.Open("/Setting/Data_Time.aspx")
        ' The two controllers' clocks start seven minutes apart.
        Assert.Equal(7.0, gap())
        ' CtrDataTime2 synchronises the second controller, after which the gap is 0.
        b.ClickImage("CtrDataTime2$Cmd")
        b.Open("/Setting/Data_Time.aspx")
        Assert.Equal(0.0, gap())
    End Sub

    <Fact>
    Public Sub MenuDeletesAllSchedulesAndSpecialDays()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Horarios.aspx?Dia=2")
        AddEntry(b, "100", "09:00")
        SaveToDays(b, 2)
        b.Open("/Setting/Dia_Especial.aspx?Dia=2")
        b.ClickImage("CmdNew")
        Dim day = PickDay(b, 0)
        b.ClickImage("CmdSave")
        b.Open("/Setting/Horarios.aspx?Dia=2")
        ' The saved timetable holds the one entry before the menu deletes it.
        Assert.Single(Entries(b))
        b.Open("/Setting/Menu-Horarios.aspx")
        b.ClickImage("LstDeleteHorario$Cmd")
        b.ClickImage("LstDeleteEspecial$Cmd")
        b.Open("/Setting/Horarios.aspx?Dia=2")
        Assert.Empty(Entries(b))
        b.Open("/Setting/Dia_Especial.aspx?Dia=2")
        Assert.DoesNotContain(day, b.Text())
    End Sub
    <Fact>
    Public Sub AUserWithoutTheHorariosRightIsSentHome()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Usuarios.aspx")
        ' ChkHorarios is posted without a value, as a box left unticked.
        b.Post("ChkHorarios", Nothing, "CmdSave.x", "5", "CmdSave.y", "5")
        Try
            ' Each schedules page must send the browser home.
            For Each page In {"Menu-Horarios.aspx", "Horarios.aspx?Dia=0", "Dia_Especial.aspx?Dia=1", "EnableHorarios.aspx", "Data_Time.aspx"}
                b.Open("/Setting/" & page)
                Assert.Equal("/Control/Default.aspx", b.Url.AbsolutePath)
            Next
        Finally
            ' The right is restored even if an assert failed.
            b.Open("/Setting/Usuarios.aspx")
            b.Post("ChkHorarios", "on", "CmdSave.x", "5", "CmdSave.y", "5")
        End Try
        ' With the right back, the menu must open again.
        b.Open("/Setting/Menu-Horarios.aspx")
        Assert.Equal("/Setting/Menu-Horarios.aspx", b.Url.AbsolutePath)
    End Sub
End Class
