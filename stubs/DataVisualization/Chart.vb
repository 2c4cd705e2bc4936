' Stand-in for the ASP.NET Chart control (a renderer stand-in; Mono has no web chart): it keeps the series,
' legends and chart areas the page sets and renders each series and its points as a plain HTML table.
Namespace System.Web.UI.DataVisualization.Charting

    ''' <summary>
    ''' Writes a div of plain tables, where the real Chart control draws the chart and sends it as
    ''' an image. Legends, ChartAreas and each series' Legend and IsVisibleInLegend settings are
    ''' kept only as data and never change the output. Values whose type is Time or DateTime are
    ''' converted back from OLE Automation dates before they are shown.
    ''' </summary>
    Public Class Chart
        Inherits WebControl

        Private ReadOnly _series As New SeriesCollection()
        Private ReadOnly _legends As New LegendCollection()
        Private ReadOnly _chartAreas As New ChartAreaCollection()

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Legends As LegendCollection
            Get
                Return _legends
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ChartAreas As ChartAreaCollection
            Get
                Return _chartAreas
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ' One table a series: its name as caption, its chart type, then one X/Y row a point.
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each s As Series In _series
                writer.RenderBeginTag(HtmlTextWriterTag.Table)
                writer.RenderBeginTag(HtmlTextWriterTag.Caption)
                writer.WriteEncodedText(s.Name)
                writer.RenderEndTag()
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, "2")
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.WriteEncodedText(s.ChartType.ToString())
                writer.RenderEndTag()
                writer.RenderEndTag()
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.Write("X")
                writer.RenderEndTag()
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.Write("Y")
                writer.RenderEndTag()
                writer.RenderEndTag()
                For Each p As DataPoint In s.Points
                    writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                    writer.RenderBeginTag(HtmlTextWriterTag.Td)
                    writer.WriteEncodedText(FormatValue(p.XValue, s.XValueType))
                    writer.RenderEndTag()
                    writer.RenderBeginTag(HtmlTextWriterTag.Td)
                    ' Only the first Y value of each point is shown. Chart types that carry
                    ' several Y values per point, such as BoxPlot or Candlestick, lose the rest
                    ' here, unlike the real chart, which draws them.
                    writer.WriteEncodedText(FormatValue(p.YValues(0), s.YValueType))
                    writer.RenderEndTag()
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            Next
        End Sub

        ' Date and time values arrive as OLE Automation dates.
        Private Shared Function FormatValue(value As Double, valueType As ChartValueType) As String
            Select Case valueType
                Case ChartValueType.Time
                    Return DateTime.FromOADate(value).ToLongTimeString()
                Case ChartValueType.DateTime
                    Return DateTime.FromOADate(value).ToString()
                Case Else
                    Return value.ToString()
            End Select
        End Function
    End Class

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
    End Class

    ' Names are unique within a collection: adding a second element of the same name throws, and
    ' looking up a missing name throws too (FindByName returns Nothing instead).
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Public Function FindByName(name As String) As T
            For Each e As T In Me
                If e.Name = name Then Return e
            Next
            Return Nothing
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim e As T = FindByName(name)
                If e Is Nothing Then Throw New ArgumentException("No chart element named '" & name & "'.")
                Return e
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If FindByName(item.Name) IsNot Nothing Then
                Throw New ArgumentException("A chart element named '" & item.Name & "' already exists.")
            End If
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series(name)
            Add(s)
            Return s
        End Function
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property Legend As String
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As New DataPointCollection()
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property DockedToChartArea As String
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ' Returns the index of the new point.
        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
            Return Count - 1
        End Function
    End Class

    ' Only the chart types the selectors offer.
    Public Enum SeriesChartType
        Column
        Spline
        FastLine
        BoxPlot
        Bubble
        Candlestick
        Stock
        StackedArea
        StackedArea100
        StepLine
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        Time
        DateTime
    End Enum

End Namespace
