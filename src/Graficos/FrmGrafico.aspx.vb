' Charts sensor readings from daily XML history files through a four-step MultiView wizard. The
' sensor names come from a session list under "Grap", and fifteen selector controls show those
' names and supply each chart type. The first two continue buttons keep the date range valid, and
' the third builds the chart. Building parses each day's file, matches centrals by IP and adds one
' series per selected sensor name. A failed build is retried before the page redirects away.
Imports System.IO
Imports System.Xml
Imports System.Web.UI.DataVisualization.Charting

Public Class FrmGrafico
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Slot i corresponds to Ss(i), so Ss.IndexOf(N) finds the selector that gives series N its
    ''' chart type.
    ''' </summary>
    Dim GrView(14) As GraficoSelect
    Dim Ss As List(Of String)

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If IsNothing(Session("Grap")) Then
            Response.Redirect("Default.aspx#Inicio")
            Return
        End If

        Ss = Session("Grap")

        ' The array is refilled on every request, including postbacks, because page fields do not
        ' survive between requests.
        GrView(0) = GraficoSelect1
        GrView(1) = GraficoSelect2
        GrView(2) = GraficoSelect3
        GrView(3) = GraficoSelect4
        GrView(4) = GraficoSelect5
        GrView(5) = GraficoSelect6
        GrView(6) = GraficoSelect7
        GrView(7) = GraficoSelect8
        GrView(8) = GraficoSelect9
        GrView(9) = GraficoSelect10

        GrView(10) = GraficoSelect11
        GrView(11) = GraficoSelect12
        GrView(12) = GraficoSelect13
        GrView(13) = GraficoSelect14
        GrView(14) = GraficoSelect15

        If Not Page.IsPostBack Then

            CldFin.SelectedDate = DateTime.Today
            CldIni.SelectedDate = DateTime.Today

            ' With three names, selectors 1 to 3 show them and 4 to 15 are hidden; names past the
            ' fifteenth get no selector.
            For i As Integer = 0 To 14
                If i >= Ss.Count Then
                    GrView(i).Visible = False
                Else
                    GrView(i).Text = Ss(i)
                End If
            Next

        End If

    End Sub

    Private Sub PaintGrafico()


        Dim Paint As Boolean = False
        Dim Count As Integer = 0
        ' Up to ten attempts are made, 150 ms apart, so about 1.5 s of waiting passes before the
        ' redirect.
        Do Until Paint Or Count >= 10
            Paint = PGrafico()
            If Not Paint Then
                Count += 1
                System.Threading.Thread.Sleep(150)
            End If
        Loop
        If Not Paint Then
            Response.Redirect("~/Control/Default.aspx")
        End If


    End Sub

    Private Function PGrafico() As Boolean
        Try
            ' Series are cleared at the start of each attempt so that a retry does not repeat
            ' points from a failed pass.
            Chart1.Series.Clear()
            Dim ruta As String = "C:\inetpub\wwwroot\historicos\"

            Dim Dt As Date
            Dim Central As ExControlLib.ClsCentral

            Dim dt2 As Date = CldIni.SelectedDate

            Dim CntAdd As New List(Of String)

            ' Both calendar dates are included and each day is visited once; slash (47) becomes
            ' dash (45) in the file name.
            While dt2 <= CldFin.SelectedDate

                Dim strdt As String = Replace(dt2.ToShortDateString(), Chr(47), Chr(45))

                Dim FileName As String = ruta & strdt & ".xml"

                If (New System.IO.FileInfo(FileName).Exists = True) Then
                    Using XmlRead As New XmlTextReader(FileName)
                        ' With no resolver, external resources referenced by the XML are not
                        ' loaded.
                        XmlRead.XmlResolver = Nothing
                        While XmlRead.Read
                            ' Read also visits end tags, which share the element name but have no
                            ' attributes, so the Nothing checks skip them.
                            Select Case XmlRead.Name
                                Case "Historico"
                                    Dim dta As String = XmlRead.GetAttribute("Fecha")
                                    If IsNothing(dta) Then Continue While
                                    ' Dt holds the latest Historico timestamp and becomes the
                                    ' x-value of the Sensor points that follow.
                                    Dt = CDate(dta)
                                Case "Central"
                                    Dim ips As String = XmlRead.GetAttribute("IP")
                                    If IsNothing(ips) Then Continue While
                                    Dim ip As String = ips
                                    ' When several centrals share the IP, the last one wins; when
                                    ' none matches, Central keeps its earlier value.
                                    For Each C As ExControlLib.ClsCentral In ExControlLib.Inst.Centrales
                                        If C.Ip = ip Then
                                            Central = C
                                        End If
                                    Next
                                Case "Sensor"
                                    If IsNothing(Central) Then Continue While
                                    Dim ind As Short = CShort(XmlRead.GetAttribute("Index"))
                                    Dim N As String = "kk"

                                    ' An out-of-range Index leaves N at its default name, which is
                                    ' charted only if that name is in Ss.
                                    If ind < Central.Sensores.Count Then
                                        N = Central.Sensores(ind).Nombre & " - " & Central.Nombre
                                    End If


                                    If Ss.Contains(N) Then
                                        Dim value As Short = CShort(XmlRead.GetAttribute("Value"))

                                        ' The raw Value is converted by the matched sensor's own
                                        ' CalcularValor before plotting.
                                        Dim dvalue As Double = Central.Sensores(ind).CalcularValor(value)

                                        ' CntAdd makes sure each series is created and styled only
                                        ' once per pass.
                                        If Not CntAdd.Contains(N) Then
                                            CntAdd.Add(N)
                                            Chart1.Series.Add(N)

                                            Chart1.Series(N).ChartType = GrView(Ss.IndexOf(N)).TipoGrafico

                                            Chart1.Series(N).YValueType = ChartValueType.Double
                                            ' A single-day range labels the x-axis with times
                                            ' only, while a longer range uses full date-times.
                                            If CldIni.SelectedDate = CldFin.SelectedDate Then
                                                Chart1.Series(N).XValueType = ChartValueType.Time
                                            Else
                                                Chart1.Series(N).XValueType = ChartValueType.DateTime
                                            End If

                                            ' Legends are not cleared between attempts, so an
                                            ' existing legend with this name is reused.
                                            If Chart1.Legends.FindByName(N) Is Nothing Then Chart1.Legends.Add(New Legend(N))
                                            Chart1.Legends(N).DockedToChartArea = "ChartArea1"

                                            Chart1.Series(N).Legend = N

                                            Chart1.Series(N).IsVisibleInLegend = True

                                        End If

                                        ' X-values are OLE Automation date numbers, which matches
                                        ' the Time and DateTime axis types set above.
                                        Chart1.Series(N).Points.AddXY(Dt.ToOADate(), dvalue)

                                    End If

                            End Select
                        End While
                    End Using
                End If

                dt2 = dt2.AddDays(1)

            End While

            ' True is returned only after every day is parsed; any exception, such as a bad
            ' number, returns False and triggers a retry.
            PGrafico = True

        Catch ex As Exception
            Return False
        End Try

    End Function

    Protected Sub CmdContinuar1_Click(sender As Object, e As EventArgs) Handles CmdContinuar1.Click

        ' The start date is pulled back to today so a future start cannot be chosen.
        If CldIni.SelectedDate > Date.Today Then CldIni.SelectedDate = Date.Today

        MultiView1.ActiveViewIndex = 1
    End Sub

    Protected Sub CmdContinuar2_Click(sender As Object, e As EventArgs) Handles CmdContinuar2.Click

        ' The end date is raised to the start date so the loop in PGrafico always runs at least
        ' one day.
        If CldIni.SelectedDate > CldFin.SelectedDate Then CldFin.SelectedDate = CldIni.SelectedDate

        MultiView1.ActiveViewIndex = 2
    End Sub

    Protected Sub CmdContinuar3_Click(sender As Object, e As EventArgs) Handles CmdContinuar3.Click
        ' The chart is built before its view is shown, and a final failure redirects away instead.
        PaintGrafico()
        MultiView1.ActiveViewIndex = 3
    End Sub

    Protected Sub CmdTerminar_Click(sender As Object, e As EventArgs) Handles CmdTerminar.Click
        ' Returning to the first view keeps the chosen calendar dates.
        MultiView1.ActiveViewIndex = 0
    End Sub


End Class
