' Wraps a chart-options selector as a user control: a checkbox, a label and a drop-down whose
' position becomes a chart series type. Callers read Checked and TipoGrafico after the user
' chooses, and the load and checkbox handlers do nothing.
Imports System.Web.UI.DataVisualization.Charting

Public Class GraficoSelectEnergy
    Inherits System.Web.UI.UserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public ReadOnly Property Checked As Boolean
        Get
            Return Me.ChkEnabled.Checked
        End Get

    End Property

    Public Property Text As String
        Get
            Return Me.Lbl.Text
        End Get
        Set(value As String)
            Me.Lbl.Text = value
        End Set
    End Property

    Public ReadOnly Property TipoGrafico As SeriesChartType
        Get
            ' The drop-down position maps to a series type by index, so the item order in the
            ' markup must match this table. For example, index 3 gives BoxPlot, while -1 (nothing
            ' selected) or any index above 9 falls back to Spline.
            Select Case Me.DrpGrafico.SelectedIndex
                Case = 0 : Return SeriesChartType.Spline
                Case = 1 : Return SeriesChartType.FastLine
                Case = 2 : Return SeriesChartType.Column
                Case = 3 : Return SeriesChartType.BoxPlot
                Case = 4 : Return SeriesChartType.Bubble
                Case = 5 : Return SeriesChartType.Candlestick
                Case = 6 : Return SeriesChartType.Stock
                Case = 7 : Return SeriesChartType.StackedArea
                Case = 8 : Return SeriesChartType.StackedArea100
                Case = 9 : Return SeriesChartType.StepLine
                Case Else : Return SeriesChartType.Spline
            End Select
        End Get
    End Property

    Protected Sub ChkEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles ChkEnabled.CheckedChanged

    End Sub
End Class
