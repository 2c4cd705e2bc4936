' Pairs a caption label with a drop-down from which the host reads a chart type: Text reads and
' writes the label, and TipoGrafico turns the selected position into a SeriesChartType.
Imports System.Web.UI.DataVisualization.Charting
Public Class GraficoSelect
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public Property Text As String
        Get
            Return LblNombre.Text
        End Get
        Set(ByVal value As String)
            LblNombre.Text = value
        End Set
    End Property

    Public ReadOnly Property TipoGrafico As SeriesChartType
        Get

            ' Positions, not item values, choose the type, so reordering the list's items changes
            ' the mapping; for example, position 4 gives Bubble.
            Select Case DrpGrafico.SelectedIndex
                Case 0
                    Return SeriesChartType.Spline
                Case 1
                    Return SeriesChartType.FastLine
                Case 2
                    Return SeriesChartType.Column
                Case 3
                    Return SeriesChartType.BoxPlot
                Case 4
                    Return SeriesChartType.Bubble
                Case 5
                    Return SeriesChartType.Candlestick
                Case 6
                    Return SeriesChartType.Stock
                Case 7
                    Return SeriesChartType.StackedArea
                Case 8
                    Return SeriesChartType.StackedArea100
                Case 9
                    Return SeriesChartType.StepLine

            End Select
            ' Any other position, such as -1 for an empty list, falls back to Spline, the same as
            ' position 0.
            Return SeriesChartType.Spline

        End Get

    End Property

End Class
