' Fills a chart subreport from a list of series, titling it with the first series' label column
' and listing that series' item names as notes.
Imports System.Collections.Generic

Imports Telerik.Reporting
Imports Telerik.Reporting.Charting

Partial Public Class subRptGrafico
    Inherits Report

    Sub New()

        Me.InitializeComponent()

    End Sub

    Public Sub CargarDatos(lstChartSeries As List(Of Telerik.Reporting.Charting.ChartSeries))
        Chart1.Series.Clear()
        ' First() throws on an empty list, so callers must pass at least one series.
        tbxTitulo.Value = lstChartSeries.First().DataLabelsColumn
        tbxObservacion.Value = ""

        For Each seriesNueva In lstChartSeries
            Chart1.Series.Add(seriesNueva)
        Next

        For Each serieItem In lstChartSeries.First().Items
            tbxObservacion.Value &= " * " & serieItem.Name & vbCrLf
        Next
    End Sub

End Class
