' Event log (~/Eventos/) and history graphs (~/Graficos/): the tests write the logger's files into the data folder.
Public Class HistoryTests
    Private Shared Sub WriteHistory(name As String, xml As String)
        ' The file is named name.xml and placed under the historicos path joined to the data
        ' folder, where the graph pages read a day's readings.
        File.WriteAllText(Path.Combine(Browser.DataFolder, "C:\inetpub\wwwroot\historicos\" & name & ".xml"), xml)
    End Sub

    Private Shared Function Stamp(d As Date, time As String) As String
        ' The slashes are quoted so the culture's date separator is not used; 13 February 2020
        ' with "09:00:00" gives "13/02/2020 09:00:00".
        Return d.ToString("dd'/'MM'/'yyyy") & " " & time
    End Function

    ' Posts back a control that has no form field (a calendar day, a timer tick): its name is found in the page.
    Private Shared Sub PostBack(b As Browser, id As String, argument As String)
        ' Takes the control's full name as the page writes it, word characters and "$" ending in
        ' "$" plus id, and the lookahead leaves out the closing quote; it finds nothing if the id
        ' has no "$" prefix.
        Dim target = Regex.Match(b.Html, "[\w$]*\$" & id & "(?=['""])").Value
        ' Posting the name as __EVENTTARGET with the argument does what __doPostBack would.
        b.Post("__EVENTTARGET", target, "__EVENTARGUMENT", argument)
    End Sub

    ' The chart's table for one series: its chart type, then "X|Y" for each point.
    Private Shared Function Series(b As Browser, name As String) As String()
        ' The name is HTML-encoded, then regex-escaped, because the caption is written encoded;
        ' Singleline lets .*? span lines up to the first </table> after the caption.
        Dim table = Regex.Match(b.Html, "<caption>\s*" & Regex.Escape(Net.WebUtility.HtmlEncode(name)) & "\s*</caption>(.*?)</table>", RegexOptions.Singleline).Groups(1).Value
        ' The first row is the two-column header cell holding the chart type; the data rows follow
        ' as X|Y.
        Dim rows As New List(Of String) From {Regex.Match(table, "<th colspan=""2"">([^<]*)</th>").Groups(1).Value}
        For Each m As Match In Regex.Matches(table, "<td>([^<]*)</td>\s*<td>([^<]*)</td>")
            rows.Add(m.Groups(1).Value & "|" & m.Groups(2).Value)
        Next
        Return rows.ToArray()
    End Function

    <Fact>
    Public Sub TodaysLogShowsItsLinesAndTheTimerRefreshesThem()
        Dim b = Browser.LoggedIn()
        ' The two lines are appended to today's log before the page is opened, each ending in
        ' CRLF.
        File.AppendAllText(Browser.LogFile(Date.Today), Stamp(Date.Today, "07:00:00 Prueba uno") & vbCrLf & Stamp(Date.Today, "07:01:00 Prueba dos") & vbCrLf)
        b.Open("/Eventos/Default.aspx")
        ' The page joins lines with "</br>", so the first line's end must run straight into the
        ' second line's full stamp.
        Assert.Contains("07:00:00 Prueba uno</br>" & Stamp(Date.Today, "07:01:00 Prueba dos</br>"), b.Html)
        File.AppendAllText(Browser.LogFile(Date.Today), Stamp(Date.Today, "07:02:00 Prueba tres") & vbCrLf)
        ' A timer tick with an empty argument must reread the file and show the line added after
        ' the first load.
        PostBack(b, "Timer1", "")
        Assert.Contains("07:02:00 Prueba tres</br>", b.Html)
    End Sub

    <Fact>
    Public Sub BuscarFechaShowsTheTypedDayIgnoresANonDateAndShowsNothingForADayWithoutLog()
        ' VB date literals are month/day, so this is 13 February 2020, the day typed below.
        File.WriteAllText(Browser.LogFile(#2/13/2020#), "13/02/2020 09:00:00 Circuito Luz Salon = 1" & vbCrLf & "13/02/2020 09:05:00 Escena Cine" & vbCrLf)
        Dim b = Browser.LoggedIn()
        b.Open("/Eventos/BuscarFecha.aspx")
        b.Post("TxtDate", "13/02/2020", "CmdBuscar", "Buscar")
        Assert.Contains("Luz Salon = 1</br>13/02/2020 09:05:00 Escena Cine</br>", b.Html)
        ' A word that is not a date leaves the previous result on the page.
        b.Post("TxtDate", "ayer", "CmdBuscar", "Buscar")
        Assert.Contains("Escena Cine", b.Html)
        ' A day without a log file must clear both lines.
        b.Post("TxtDate", "14/02/2020", "CmdBuscar", "Buscar")
        Assert.DoesNotContain("Escena Cine", b.Html)
        Assert.DoesNotContain("Luz Salon", b.Html)
    End Sub

    <Fact>
    Public Sub BuscarPirAndFiltroShowOnlyTheLinesHoldingTheirText()
        ' Jardin holds "pir" in lower case and Cocina holds no "Pir"; the asserts require both to
        ' be left out.
        File.WriteAllText(Browser.LogFile(#2/15/2020#), "15/02/2020 08:00:00 Pir Pasillo" & vbCrLf & "15/02/2020 08:01:00 Circuito Luz Cocina = 1" & vbCrLf &
                          "15/02/2020 08:02:00 Sensor pir Jardin" & vbCrLf & "15/02/2020 08:03:00 Pir Garaje" & vbCrLf)
        Dim b = Browser.LoggedIn()
        b.Open("/Eventos/BuscarPir.aspx")
        b.Post("TxtDate", "15/02/2020", "CmdBuscar", "Buscar")
        Assert.Contains("15/02/2020 08:00:00 Pir Pasillo</br>15/02/2020 08:03:00 Pir Garaje</br>", b.Html)
        Assert.DoesNotContain("Luz Cocina", b.Html)
        Assert.DoesNotContain("Jardin", b.Html)
        b.Open("/Eventos/Filtro.aspx")
        ' Filtro takes the date and the filter text in one post.
        b.Post("TxtDate", "15/02/2020", "TxtFiltro", "Luz", "CmdBuscar", "Buscar")
        Assert.Contains("15/02/2020 08:01:00 Circuito Luz Cocina = 1</br>", b.Html)
        Assert.DoesNotContain("Pasillo", b.Html)
    End Sub

    ' The file meets the sensors in the other order than the selection, so each type must follow its sensor's label.
    <Fact>
    Public Sub SensorGraphDrawsEachChosenSensorOverTwoDaysWithItsOwnChartType()
        Dim d1 = Date.Today.AddDays(-1), d2 = Date.Today
        WriteHistory(d1.ToString("dd-MM-yyyy"), "<Historicos><Historico Fecha=""" & Stamp(d1, "10:00:00") & """>" &
            "<Central IP=""127.0.0.2""><Sensor Index=""1"" Value=""231""/></Central>" &
            "<Central IP=""127.0.0.1""><Sensor Index=""0"" Value=""185""/><Sensor Index=""2"" Value=""55""/></Central></Historico></Historicos>")
        WriteHistory(d2.ToString("dd-MM-yyyy"), "<Historicos><Historico Fecha=""" & Stamp(d2, "11:00:00") & """>" &
            "<Central IP=""127.0.0.2""><Sensor Index=""1"" Value=""240""/></Central>" &
            "<Central IP=""127.0.0.1""><Sensor Index=""0"" Value=""-25""/></Central></Historico></Historicos>")
        Dim b = Browser.LoggedIn()
        b.Open("/Graficos/Default.aspx")
        b.ClickImage("SensorSelect1$CmdCheck")   ' Temperatura Exterior - Planta baja
        b.ClickImage("SensorSelect5$CmdCheck")   ' Temperatura Estudio - Planta alta
        b.Click("CmdNext")
        Assert.Equal("/Graficos/FrmGrafico.aspx", b.Url.AbsolutePath)
        ' The calendar's argument is the day count since 1 January 2000; 1 January 2020, for
        ' example, is 7305.
        PostBack(b, "CldIni", (d1 - #1/1/2000#).Days.ToString())
        b.Click("CmdContinuar1")
        b.Click("CmdContinuar2")
        Assert.Contains("Temperatura Estudio - Planta alta", b.Text())
        ' The first selector gets FastLine and the second StepLine; the series checks then prove
        ' each type follows its own sensor, not the file's order.
        b.Post("GraficoSelect1$DrpGrafico", "FastLine", "GraficoSelect2$DrpGrafico", "StepLine", "CmdContinuar3", "Continuar")
        Assert.Equal({"FastLine", Stamp(d1, "10:00:00") & "|18,5", Stamp(d2, "11:00:00") & "|-2,5"}, Series(b, "Temperatura Exterior - Planta baja"))
        Assert.Equal({"StepLine", Stamp(d1, "10:00:00") & "|23,1", Stamp(d2, "11:00:00") & "|24"}, Series(b, "Temperatura Estudio - Planta alta"))
        Assert.DoesNotContain("Humedad Exterior", b.Html)
    End Sub

    <Fact>
    Public Sub EnergyGraphsShowTheTickedReadingsOfEachMeter()
        Dim d = Date.Today
        ' Each Historico is an empty element followed by sibling Analizador readings, so readings
        ' belong to the stamp before them; meter 2 has a reading only at 10:00.
        WriteHistory("Analizador" & d.ToString("dd-MM-yyyy"), "<Historicos>" &
            "<Historico Fecha=""" & Stamp(d, "10:00:00") & """/><Analizador Numero=""1"" CURRENT=""5,5"" POWER=""1250"" VOLT-R=""231""/>" &
            "<Analizador Numero=""2"" CURRENT=""2"" POWER=""460"" VOLT-R=""228""/>" &
            "<Historico Fecha=""" & Stamp(d, "11:00:00") & """/><Analizador Numero=""1"" CURRENT=""6,25"" POWER=""1400"" VOLT-R=""229,5""/></Historicos>")
        Dim b = Browser.LoggedIn()
        For Each page In {"FrmEnergy", "FrmEnergy3"}
            b.Open("/Graficos/" & page & ".aspx")
            b.Click("Cmd1")
            b.Click("Cmd2")
            Dim second = If(page = "FrmEnergy", "GraficoSelectEnergy4", "GraficoSelectEnergy10")
            ' The first selector keeps its default Spline; the second is set to Column, and the
            ' page sets which quantity it holds.
            b.Post("GraficoSelectEnergy1$ChkEnabled", "on", second & "$ChkEnabled", "on", second & "$DrpGrafico", "Column", "Cmd3", "Continuar")
            ' X holds only the time, and Y keeps the reading as written, comma included.
            Assert.Equal({"Spline", "10:00:00|5,5", "11:00:00|6,25"}, Series(b, "1- CURRENT"))
            Assert.Equal({"Spline", "10:00:00|2"}, Series(b, "2- CURRENT"))
            If page = "FrmEnergy" Then
                Assert.Equal({"Column", "10:00:00|1250", "11:00:00|1400"}, Series(b, "1- POWER"))
                Assert.Equal({"Column", "10:00:00|460"}, Series(b, "2- POWER"))
                Assert.DoesNotContain("VOLT-R", b.Html)
            Else
                Assert.Equal({"Column", "10:00:00|231", "11:00:00|229,5"}, Series(b, "1- VOLT-R"))
                Assert.Equal({"Column", "10:00:00|228"}, Series(b, "2- VOLT-R"))
                Assert.DoesNotContain("POWER", b.Html)
            End If
        Next
    End Sub
End Class
