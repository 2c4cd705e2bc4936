' The page plots daily electrical history on one chart for a chosen date range and a chosen set of
' measurements. Page_Load fills the GrView array on every request, and on the first request it
' sets both calendars to today and gives each selector its caption. Cmd1 and Cmd2 clamp the dates
' and move the MultiView forward one view at a time. Cmd3 runs PaintGrafico, which retries
' PGrafico. PGrafico reads one XML file per day and adds points to series that IniciarSerie
' creates the first time each analyzer-and-measurement pair appears.
Imports System.Web.UI.DataVisualization.Charting
Imports System.Threading
Imports System.Xml
Partial Public Class FrmEnergy3
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Twenty-four selectors, indices 0 to 23 because VB array bounds are inclusive. Each index
    ''' ties one caption in Page_Load to one XML attribute, one series-name suffix and one chart
    ''' type in PGrafico, so an index must mean the same measurement in all three places.
    ''' </summary>
    Private GrView(23) As GraficoSelectEnergy
    ''' <summary>
    ''' Page fields do not survive between requests, so the array is rebuilt on every load. Load
    ''' runs before the button click handlers, which means GrView is filled by the time PGrafico
    ''' reads Checked and TipoGrafico.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        GrView(0) = GraficoSelectEnergy1
        GrView(1) = GraficoSelectEnergy2
        GrView(2) = GraficoSelectEnergy3
        GrView(3) = GraficoSelectEnergy4
        GrView(4) = GraficoSelectEnergy5
        GrView(5) = GraficoSelectEnergy6
        GrView(6) = GraficoSelectEnergy7
        GrView(7) = GraficoSelectEnergy8
        GrView(8) = GraficoSelectEnergy9
        GrView(9) = GraficoSelectEnergy10
        GrView(10) = GraficoSelectEnergy11
        GrView(11) = GraficoSelectEnergy12
        GrView(12) = GraficoSelectEnergy13
        GrView(13) = GraficoSelectEnergy14
        GrView(14) = GraficoSelectEnergy15
        GrView(15) = GraficoSelectEnergy16
        GrView(16) = GraficoSelectEnergy17
        GrView(17) = GraficoSelectEnergy18
        GrView(18) = GraficoSelectEnergy19
        GrView(19) = GraficoSelectEnergy20
        GrView(20) = GraficoSelectEnergy21
        GrView(21) = GraficoSelectEnergy22
        GrView(22) = GraficoSelectEnergy23
        GrView(23) = GraficoSelectEnergy24
        ' Defaults are set only on the first request; on postbacks the calendars and selectors
        ' keep whatever values they already carry.
        If Page.IsPostBack Then
        Else
            ' Setting both calendars to today gives a default one-day range, so IniciarSerie will
            ' pick a time-of-day X axis unless the user widens the range.
            CldFin.SelectedDate = DateTime.Today
            CldIni.SelectedDate = DateTime.Today
            ' Caption order must match the attribute order in PGrafico: 0 is CURRENT, 1 FREQUENCY,
            ' 2 PFACTOR, and so on up to 23 for PF-T.
            GrView(0).Text = "Corriente      - A"
            GrView(1).Text = "Frecuencia     - Hz"
            GrView(2).Text = "PF"
            GrView(3).Text = "Potencia       - W"
            GrView(4).Text = "Voltios        - V"
            GrView(5).Text = "Voltioamperios - VA"
            GrView(6).Text = "Inductiva"
            GrView(7).Text = "Capacitiva"
            GrView(8).Text = "Coseno"
            GrView(9).Text = "Vol R"
            GrView(10).Text = "AMP R"
            GrView(11).Text = "Pot. Activa R"
            GrView(12).Text = "Pot. Reactiva R"
            GrView(13).Text = "PF-R"
            GrView(14).Text = "Vol S"
            GrView(15).Text = "AMP S"
            GrView(16).Text = "Pot. Activa S"
            GrView(17).Text = "Pot. Reactiva S"
            GrView(18).Text = "PF-S"
            GrView(19).Text = "Vol T"
            GrView(20).Text = "AMP T"
            GrView(21).Text = "Pot. Activa T"
            GrView(22).Text = "Pot. Reactiva T"
            GrView(23).Text = "PF-T"
        End If
    End Sub
    ''' <summary>
    ''' Registers name n in seri so PGrafico creates each series only once per attempt. It then adds
    ''' a series with that name, takes the chart type from selector index, and gives the series its
    ''' own legend of the same name.
    ''' </summary>
    Private Sub IniciarSerie(ByVal seri As List(Of String), ByVal n As String, ByVal index As Integer)
        seri.Add(n)
        Chart1.Series.Add(n)
        Chart1.Series(n).ChartType = GrView(index).TipoGrafico
        Chart1.Series(n).YValueType = ChartValueType.Double
        ' Either way the X values are OLE Automation dates (doubles); this choice only decides how
        ' they are shown. A single-day range shows just the time, and a longer range shows the
        ' date too.
        If CldIni.SelectedDate = CldFin.SelectedDate Then
            Chart1.Series(n).XValueType = ChartValueType.Time
        Else
            Chart1.Series(n).XValueType = ChartValueType.DateTime
        End If
        ' Series.Clear in PGrafico does not remove legends, so when PaintGrafico retries or the
        ' button is pressed again, a legend with this name may already exist. The lookup stops it
        ' being added twice.
        If Chart1.Legends.FindByName(n) Is Nothing Then Chart1.Legends.Add(New Legend(n))
        ' Every legend is docked to the chart area named ChartArea1, so all legends share that one
        ' area.
        Chart1.Legends(n).DockedToChartArea = "ChartArea1"
        Chart1.Series(n).Legend = n
        Chart1.Series(n).IsVisibleInLegend = True
    End Sub
    ''' <summary>
    ''' Returns True when every existing daily file in the range was read without an exception, and
    ''' False on the first exception. FechaHist and numm are declared outside the loops, so they
    ''' carry over between elements and between files. Each Analizador element is plotted at the
    ''' time of the most recent Historico element, and it reuses the previous analyzer number when
    ''' its own Numero is missing.
    ''' </summary>
    Private Function PGrafico() As Boolean
        Dim FechaHist As DateTime
        Dim numm As Integer
        PGrafico = True
        Try
            ' Clearing is required because Series.Add throws when a series with the same name
            ' already exists. Without it, a retry from PaintGrafico or a second paint would fail
            ' or pile up points. Seri is local, so it starts empty alongside the cleared chart.
            Chart1.Series.Clear()
            ' Files are named Analizador plus the short date with slashes turned into dashes.
            ' Under a dd/MM/yyyy culture a day gives Analizadordd-MM-yyyy.xml, so the file name
            ' depends on the server culture.
            Dim direccion As String = "C:\inetpub\wwwroot\historicos\"
            Dim fechaInicial As DateTime = CldIni.SelectedDate
            Dim Seri As New List(Of String)
            ' Both ends of the range are included, with one file per day. Days whose file does not
            ' exist are skipped without error. If the start date is after the end date, the loop
            ' never runs and the result is an empty chart with True.
            While fechaInicial <= CldFin.SelectedDate
                Dim CodFecha As String = "Analizador" + Replace(fechaInicial.ToShortDateString(), "/", "-")
                Dim Arche As String = direccion + CodFecha + ".xml"
                Dim ArchInf As New IO.FileInfo(Arche)
                If ArchInf.Exists Then
                    ' The Using block closes the file even when parsing throws, so the next retry
                    ' can open it again.
                    Using textReader As XmlTextReader = New XmlTextReader(Arche)
                        ' With no resolver, external resources such as DTDs referenced by the file
                        ' are not fetched.
                        textReader.XmlResolver = Nothing
                        While textReader.Read()
                            ' Read visits start tags and end tags alike, and both carry the
                            ' element name. On an end tag GetAttribute returns Nothing, so the
                            ' Nothing checks below make closing tags change no state. Text and
                            ' whitespace nodes have names that match no case and are ignored.
                            Select Case textReader.Name
                                Case "Historico"
                                    Dim Val As String = textReader.GetAttribute("Fecha")
                                    If IsNothing(Val) Then
                                        ' Continue While applies to the innermost While, which is
                                        ' the reader loop, so this only skips to the next node.
                                        Continue While
                                    End If
                                    ' CDate parses using the current culture. A value it cannot
                                    ' read throws, and that makes the whole attempt fail.
                                    FechaHist = CDate(Val)
                                Case "Analizador"
                                    Dim Val As String = textReader.GetAttribute("Numero")
                                    If Not IsNothing(Val) Then
                                        ' A missing Numero keeps the earlier analyzer number. A
                                        ' non-numeric Numero throws and fails the attempt.
                                        numm = CInt(Val)
                                    End If

                                    ' The 24 blocks below follow one pattern. A measurement is
                                    ' plotted only if its selector is checked and the element has
                                    ' that attribute. The series name joins the analyzer number
                                    ' and the attribute, so analyzer 3 with CURRENT plots into "3-
                                    ' CURRENT", and each analyzer gets its own line for each
                                    ' measurement.
                                    If GrView(0).Checked Then
                                        Val = textReader.GetAttribute("CURRENT")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- CURRENT"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 0)
                                            End If
                                            ' The Y value is parsed by CSng with the current
                                            ' culture and then widened to the Double Y type. A
                                            ' value it cannot parse throws and ends the attempt.
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' Frequency: same pattern; with both CURRENT and FREQUENCY
                                    ' checked, one element adds a point to two different series.
                                    If GrView(1).Checked Then
                                        Val = textReader.GetAttribute("FREQUENCY")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- FREQUENCY"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 1)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(2).Checked Then
                                        Val = textReader.GetAttribute("PFACTOR")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PFACTOR"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 2)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(3).Checked Then
                                        Val = textReader.GetAttribute("POWER")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- POWER"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 3)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' Voltage: same pattern; the legend, chart type and axis type
                                    ' come from IniciarSerie only on the first point of each
                                    ' series.
                                    If GrView(4).Checked Then
                                        Val = textReader.GetAttribute("VOLTAGE")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- VOLTAGE"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 4)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(5).Checked Then
                                        Val = textReader.GetAttribute("VOLTAMPS")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- VOLTAMPS"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 5)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(6).Checked Then
                                        Val = textReader.GetAttribute("INDUCTIVA")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- INDUCTIVA"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 6)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(7).Checked Then
                                        Val = textReader.GetAttribute("CAPACITIVA")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- CAPACITIVA"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 7)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(8).Checked Then
                                        Val = textReader.GetAttribute("COSENO")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- COSENO"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 8)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' From here, five attributes per phase (voltage, current,
                                    ' active power, reactive power and power factor) for R, then S
                                    ' at 14 to 18 and T at 19 to 23.
                                    If GrView(9).Checked Then
                                        Val = textReader.GetAttribute("VOLT-R")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- VOLT-R"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 9)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(10).Checked Then
                                        Val = textReader.GetAttribute("AMP-R")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- AMP-R"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 10)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(11).Checked Then
                                        Val = textReader.GetAttribute("PActiva-R")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PActiva-R"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 11)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(12).Checked Then
                                        Val = textReader.GetAttribute("PReactiva-R")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PReactiva-R"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 12)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(13).Checked Then
                                        Val = textReader.GetAttribute("PF-R")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PF-R"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 13)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' Phase S group: attribute names differ from the R group only
                                    ' by suffix, and the indices are offset by five.
                                    If GrView(14).Checked Then
                                        Val = textReader.GetAttribute("VOLT-S")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- VOLT-S"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 14)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(15).Checked Then
                                        Val = textReader.GetAttribute("AMP-S")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- AMP-S"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 15)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(16).Checked Then
                                        Val = textReader.GetAttribute("PActiva-S")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PActiva-S"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 16)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(17).Checked Then
                                        Val = textReader.GetAttribute("PReactiva-S")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PReactiva-S"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 17)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(18).Checked Then
                                        Val = textReader.GetAttribute("PF-S")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PF-S"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 18)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' Phase T group: same layout as R and S, indices 19 to 23.
                                    If GrView(19).Checked Then
                                        Val = textReader.GetAttribute("VOLT-T")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- VOLT-T"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 19)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(20).Checked Then
                                        Val = textReader.GetAttribute("AMP-T")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- AMP-T"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 20)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(21).Checked Then
                                        Val = textReader.GetAttribute("PActiva-T")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PActiva-T"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 21)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    If GrView(22).Checked Then
                                        Val = textReader.GetAttribute("PReactiva-T")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PReactiva-T"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 22)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                                    ' Last selector; adding a measurement means growing GrView,
                                    ' adding a caption in Page_Load and a block like this one with
                                    ' a new index.
                                    If GrView(23).Checked Then
                                        Val = textReader.GetAttribute("PF-T")
                                        If Not IsNothing(Val) Then
                                            Dim Nom As String = numm.ToString + "- PF-T"
                                            If Not Seri.Contains(Nom) Then
                                                IniciarSerie(Seri, Nom, 23)
                                            End If
                                            Chart1.Series(Nom).Points.AddXY(FechaHist.ToOADate, CSng(Val))
                                        End If
                                    End If
                            End Select
                        End While
                    End Using
                End If
                ' The calendar dates are whole days, so adding one day lands exactly on the next
                ' file's date and reaches the end date with no gap.
                fechaInicial = fechaInicial.AddDays(1)
            End While
        Catch ex As Exception
            ' Series already built stay on the chart after a failure, but the next attempt clears
            ' them at its start.
            PGrafico = False
        End Try
    End Function
    ''' <summary>
    ''' Calls PGrafico up to 10 times and sleeps 150 ms after each failure, so a failure that clears
    ''' up within about 1.5 seconds still gets a chart. After ten failures in a row, vedes reaches
    ''' 10 and the loop stops with flag False.
    ''' </summary>
    Private Sub PaintGrafico()
        Dim flag As Boolean = False
        Dim vedes As Integer = 0
        While Not flag And vedes < 10
            flag = PGrafico()
            If Not flag Then
                vedes += 1
                Thread.Sleep(150)
            End If
        End While
        If Not flag Then
            ' Redirect(url) ends the response, so when all attempts fail Cmd3 never switches to
            ' the chart view.
            Response.Redirect("~/Control/Default.aspx")
        End If
    End Sub
    ''' <summary>
    ''' First step: a start date in the future has no history file, so it is pulled back to today
    ''' before the end-date view is shown.
    ''' </summary>
    Protected Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        If CldIni.SelectedDate > DateTime.Today Then
            CldIni.SelectedDate = DateTime.Today
        End If
        MultiView1.ActiveViewIndex = 1
    End Sub

    ''' <summary>
    ''' Second step: moves the end date up to the start date when needed, so the range in PGrafico
    ''' spans at least one day.
    ''' </summary>
    Protected Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        If CldIni.SelectedDate > CldFin.SelectedDate Then
            CldFin.SelectedDate = CldIni.SelectedDate
        End If
        MultiView1.ActiveViewIndex = 2
    End Sub

    ''' <summary>
    ''' Final step: the selectors checked on this postback decide which series are drawn. The view
    ''' changes only if PaintGrafico did not redirect.
    ''' </summary>
    Protected Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        PaintGrafico()
        MultiView1.ActiveViewIndex = 3
    End Sub
End Class
