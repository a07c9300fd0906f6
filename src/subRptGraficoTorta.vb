''' <summary>
''' Report section with a pie chart: CargarDatos replaces all of its series and takes the title from
''' the first series' data-label column.
''' </summary>
Public Class subRptGraficoTorta

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal lstChartSeries As List(Of Telerik.Reporting.Charting.ChartSeries))
        Chart1.Series.Clear()
        ' First throws on an empty list, so at least one series must be passed.
        tbxTitulo.Value = lstChartSeries.First.DataLabelsColumn
        For Each objChartSerie As Telerik.Reporting.Charting.ChartSeries In lstChartSeries
            Chart1.Series.Add(objChartSerie)
        Next
    End Sub
End Class
