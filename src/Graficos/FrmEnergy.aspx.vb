' Builds an ASP.NET page where the user picks a date range and a set of measurements, then plots
' them from one XML history file per day. Cmd1, Cmd2 and Cmd3 move through the views of MultiView1
' and adjust the dates in CldIni and CldFin between steps. Page_Load fills GrView with six
' selector controls, and PGrafico reads both the dates and these selectors. PGrafico walks the
' files day by day and adds points to Chart1, using IniciarSerie to create each series the first
' time it appears. PaintGrafico retries PGrafico and redirects away if every attempt fails.
Imports System.Web.UI.DataVisualization.Charting
Imports System.IO
Imports System.Threading

Public Class FrmEnergy
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Only slots 0 to 5 are filled, and every read in this class uses one of those six indices.
    ''' </summary>
    Private GrView(14) As GraficoSelectEnergy

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This runs on every request, postbacks included, because the array field is rebuilt with
        ' each page instance and PGrafico needs it on the Cmd3 postback.
        GrView(0) = GraficoSelectEnergy1
        GrView(1) = GraficoSelectEnergy2
        GrView(2) = GraficoSelectEnergy3
        GrView(3) = GraficoSelectEnergy4
        GrView(4) = GraficoSelectEnergy5
        GrView(5) = GraficoSelectEnergy6
        If Not Page.IsPostBack Then
            'Inicializamos el rango de seleccion de fechas
            CldFin.SelectedDate = Date.Today
            CldIni.SelectedDate = Date.Today
            ' The index order here must match the attribute read for each index in PGrafico: 0
            ' CURRENT, 1 FREQUENCY, 2 PFACTOR, 3 POWER, 4 VOLTAGE, 5 VOLTAMPS.
            GrView(0).Text = "Corriente      - A"
            GrView(1).Text = "Frecuencia     - Hz"
            GrView(2).Text = "PF"
            GrView(3).Text = "Potencia       - W"
            GrView(4).Text = "Voltios        - V"
            GrView(5).Text = "Voltioamperios - VA"
        End If
    End Sub
    ''' <summary>
    ''' Records the series name in seri so PGrafico creates it only once, and takes the chart type
    ''' from the selector at index.
    ''' </summary>
    Private Sub IniciarSerie(seri As List(Of String), n As String, index As Integer)
        seri.Add(n)
        Chart1.Series.Add(n)
        Chart1.Series(n).ChartType = GrView(index).TipoGrafico
        Chart1.Series(n).YValueType = ChartValueType.Double
        ' A one-day range puts only time of day on the X axis, while a longer range needs the full
        ' date and time.
        If CldIni.SelectedDate = CldFin.SelectedDate Then
            Chart1.Series(n).XValueType = ChartValueType.Time
        Else
            Chart1.Series(n).XValueType = ChartValueType.DateTime
        End If
        ' Legends are not cleared in PGrafico, only series, so a retry or a later click can find
        ' the legend already present.
        If Chart1.Legends.FindByName(n) Is Nothing Then
            Chart1.Legends.Add(New Legend(n))
        End If
        Chart1.Legends(n).DockedToChartArea = "ChartArea1"
        Chart1.Series(n).Legend = n
        Chart1.Series(n).IsVisibleInLegend = True
    End Sub

    Private Function PGrafico() As Boolean
        Try
            Chart1.Series.Clear()
            Dim path As String = "C:\inetpub\wwwroot\historicos\"
            Dim f As Date = CldIni.SelectedDate
            Dim n As Integer
            'Array de series
            Dim seri As New List(Of String)
            Dim ArchF As String
            Dim ROU As String

            Dim AFile As FileInfo
            ' The range is inclusive at both ends, and days with no file are skipped without
            ' error.
            While f <= CldFin.SelectedDate
                ' The name depends on the current culture's short date format, with slashes turned
                ' into dashes.
                ROU = "Analizador" + Replace(f.ToShortDateString, "/", "-")
                ArchF = path + ROU + ".xml"
                AFile = New FileInfo(ArchF)
                If (AFile.Exists()) Then
                    Dim lector As New Xml.XmlTextReader(ArchF)
                    lector.XmlResolver = Nothing
                    Using lector
                        ' Holds the time of the latest Historico element, and every following
                        ' Analizador element is plotted at that time.
                        Dim prevla As Date
                        'Loop para leer los campos del xml
                        While lector.Read()
                            ' Name also matches end tags, but those carry no attributes, so
                            ' GetAttribute returns Nothing and each branch skips them.
                            Select Case lector.Name
                                Case "Historico"
                                    Dim att As String = lector.GetAttribute("Fecha")
                                    If Not IsNothing(att) Then
                                        prevla = CDate(att)
                                    End If
                                Case "Analizador"
                                    Dim att As String = lector.GetAttribute("Numero")
                                    If Not IsNothing(att) Then
                                        ' The string is converted implicitly. n is declared
                                        ' outside the file loop, so an Analizador without Numero
                                        ' reuses the previous number, even one from an earlier
                                        ' file.
                                        n = att
                                    End If
                                    If GrView(0).Checked Then
                                        att = lector.GetAttribute("CURRENT")
                                        If Not IsNothing(att) Then
                                            ' Gives one series per analyser and measurement across
                                            ' the whole range. For example, analyser 3 with
                                            ' CURRENT gives "3- CURRENT".
                                            ROU = n.ToString + "- CURRENT"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 0)
                                            End If
                                            ' CSng parses with the current culture. A value it
                                            ' cannot parse throws, and the Catch below turns that
                                            ' into a False result.
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                                    If GrView(1).Checked Then
                                        att = lector.GetAttribute("FREQUENCY")
                                        If Not IsNothing(att) Then
                                            ROU = n.ToString + "- FREQUENCY"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 1)
                                            End If
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                                    If GrView(2).Checked Then
                                        att = lector.GetAttribute("PFACTOR")
                                        If Not IsNothing(att) Then
                                            ROU = n.ToString + "- PFACTOR"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 2)
                                            End If
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                                    If GrView(3).Checked Then
                                        att = lector.GetAttribute("POWER")
                                        If Not IsNothing(att) Then
                                            ROU = n.ToString + "- POWER"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 3)
                                            End If
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                                    If GrView(4).Checked Then
                                        att = lector.GetAttribute("VOLTAGE")
                                        If Not IsNothing(att) Then
                                            ROU = n.ToString + "- VOLTAGE"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 4)
                                            End If
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                                    If GrView(5).Checked Then
                                        att = lector.GetAttribute("VOLTAMPS")
                                        If Not IsNothing(att) Then
                                            ROU = n.ToString + "- VOLTAMPS"
                                            If Not seri.Contains(ROU) Then
                                                IniciarSerie(seri, ROU, 5)
                                            End If
                                            Chart1.Series(ROU).Points.AddXY(prevla.ToOADate, CSng(att))
                                        End If
                                    End If
                            End Select
                        End While
                    End Using
                End If
                f = f.AddDays(1)
            End While
            Return True
        Catch ex As Exception
            ' Any failure is reported only as False. Partly built series are discarded by
            ' Series.Clear on the next attempt.
            Return False
        End Try
    End Function
    Private Sub PaintGrafico()
        Dim b As Boolean = False
        Dim i As Integer = 0
        ' Allows at most 10 calls. Each failure is followed by a 150 ms sleep, so a run that fails
        ' every time waits about 1.5 s in total.
        While Not b And i < 10
            b = PGrafico()
            If Not b Then
                i = i + 1
                Thread.Sleep(150)
            End If
        End While
        If Not b Then
            ' Response.Redirect ends the current response, so when this runs the view switch in
            ' Cmd3_Click does not take effect.
            Response.Redirect("~/Control/Default.aspx")
        End If
    End Sub
    Protected Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        'Se carga el calendario final
        If CldIni.SelectedDate > Date.Today Then
            CldIni.SelectedDate = Date.Today
        End If
        MultiView1.ActiveViewIndex = 1
    End Sub

    Protected Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        'Se carga el tipo de grafico
        If CldIni.SelectedDate > CldFin.SelectedDate Then
            ' Raises the end date to the start date, so the day loop in PGrafico always reads at
            ' least one day.
            CldFin.SelectedDate = CldIni.SelectedDate
        End If
        MultiView1.ActiveViewIndex = 2
    End Sub


    Protected Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        'Se carga el grafico
        PaintGrafico()
        MultiView1.ActiveViewIndex = 3
    End Sub

End Class
