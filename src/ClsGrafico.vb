' Splits a list of Telerik chart series into pages of four and turns each page into a chart,
' either a subRptGrafico added to a report book or a Windows Forms chart. Both paging methods
' relabel and reposition the series in place, so the caller's objects keep those changes. The pie
' variant passes the whole list to one subreport unchanged.
Imports Telerik.Reporting.Charting

Public Class ClsGrafico
    ''' <summary>
    ''' Adds one subRptGrafico per page to Reporte.Reports, in page order; an empty list gives zero
    ''' pages and adds nothing.
    ''' </summary>
    Public Sub ArmarGrafico(ByRef Reporte As Telerik.Reporting.ReportBook, lstChartSeries As List(Of Telerik.Reporting.Charting.ChartSeries))
        Dim CantidadHojas As Integer = 0
        Dim Resto As Integer = 0
        Dim GraficosXReporte As Integer = 4
        Dim rptGrafico As subRptGrafico
        Dim lst As List(Of Telerik.Reporting.Charting.ChartSeries)

        ' Ceiling division by four: 10 series give 2 full pages and remainder 2, so 3 pages.
        CantidadHojas = lstChartSeries.Count \ GraficosXReporte
        Resto = lstChartSeries.Count Mod GraficosXReporte
        CantidadHojas += IIf(Resto > 0, 1, 0)

        For i = 0 To CantidadHojas - 1
            lst = New List(Of Telerik.Reporting.Charting.ChartSeries)
            ' Each page starts at i*4 and takes four series, except the last, which takes Resto
            ' when the count is not a multiple of four; with 10 series the last page is
            ' GetRange(8, 2). GetRange copies the list but not the series, so later edits reach
            ' the caller's objects.
            lst = lstChartSeries.GetRange(i * GraficosXReporte, IIf(Resto > 0 AndAlso (i = CantidadHojas - 1), Resto, GraficosXReporte))
            ' Reset per page and shared across that page's series, so their points get distinct X
            ' positions: two series of two items each get 1, 4, 7 and 10.
            Dim XValue As Integer = 1
            For Each ChartSeries In lst
                ChartSeries.Appearance.LegendDisplayMode = Telerik.Reporting.Charting.ChartSeriesLegendDisplayMode.SeriesName
                Dim SinRolles = ChartSeries
                With SinRolles
                    ' Appends the page's 1-based position range, e.g. " (Posiciones del 9 al 10)"
                    ' for the last page of 10 series; the text accumulates if a series passes
                    ' through here again.
                    .DataLabelsColumn &= " (Posiciones del " & CStr((i * GraficosXReporte) + 1) & " al " & ((i * GraficosXReporte) + IIf(Resto > 0 AndAlso (i = CantidadHojas - 1), Resto, GraficosXReporte)) & ")"
                    For Each item In ChartSeries.Items
                        item.XValue = XValue
                        XValue += 3
                        item.Appearance.Exploded = True
                    Next
                End With
            Next
            rptGrafico = New subRptGrafico
            rptGrafico.CargarDatos(lst)
            Reporte.Reports.Add(rptGrafico)
        Next
    End Sub

    ''' <summary>
    ''' Puts every series into a single subRptGraficoTorta, with no paging and no changes to the
    ''' series.
    ''' </summary>
    Public Sub ArmarGraficoTorta(ByRef Reporte As Telerik.Reporting.ReportBook, lstChartSeries As List(Of Telerik.Reporting.Charting.ChartSeries))
        Dim RptGrafico = New subRptGraficoTorta

        RptGrafico.CargarDatos(lstChartSeries)
        Reporte.Reports.Add(RptGrafico)
    End Sub

    ''' <summary>
    ''' Returns one chart per page, in page order, or an empty list for no series; it edits the
    ''' series exactly as ArmarGrafico does.
    ''' </summary>
    Public Function getGraficos(lstChartSeries As List(Of Telerik.Reporting.Charting.ChartSeries)) As List(Of Windows.Forms.DataVisualization.Charting.Chart)
        Dim CantidadHojas As Integer = 0
        Dim Resto As Integer = 0
        Dim GraficosXReporte As Integer = 4
        Dim Grafico As Windows.Forms.DataVisualization.Charting.Chart
        Dim lstRet As New List(Of Windows.Forms.DataVisualization.Charting.Chart)
        Dim lst As List(Of Telerik.Reporting.Charting.ChartSeries)

        ' Pages and labels work as in ArmarGrafico, but each page becomes one chart that holds a
        ' series with the points of each of that page's series.
        CantidadHojas = lstChartSeries.Count \ GraficosXReporte
        Resto = lstChartSeries.Count Mod GraficosXReporte
        CantidadHojas += IIf(Resto > 0, 1, 0)

        For i = 0 To CantidadHojas - 1
            lst = New List(Of Telerik.Reporting.Charting.ChartSeries)
            lst = lstChartSeries.GetRange(i * GraficosXReporte, IIf(Resto > 0 AndAlso (i = CantidadHojas - 1), Resto, GraficosXReporte))
            Dim XValue As Integer = 1
            For Each ChartSeries In lst
                ChartSeries.Appearance.LegendDisplayMode = Telerik.Reporting.Charting.ChartSeriesLegendDisplayMode.SeriesName
                Dim SinRolles = ChartSeries
                With SinRolles
                    .DataLabelsColumn &= " (Posiciones del " & CStr((i * GraficosXReporte) + 1) & " al " & ((i * GraficosXReporte) + IIf(Resto > 0 AndAlso (i = CantidadHojas - 1), Resto, GraficosXReporte)) & ")"
                    For Each item In ChartSeries.Items
                        item.XValue = XValue
                        XValue += 3
                        item.Appearance.Exploded = True
                    Next
                End With
            Next
            Grafico = New Windows.Forms.DataVisualization.Charting.Chart
            Grafico.ChartAreas.Add(New Windows.Forms.DataVisualization.Charting.ChartArea())
            Grafico.Legends.Add(New Windows.Forms.DataVisualization.Charting.Legend())
            For Each SerieOrigen In lst
                Dim Serie As New Windows.Forms.DataVisualization.Charting.Series()
                Serie.LegendText = SerieOrigen.Name
                For Each Punto In SerieOrigen.Items
                    ' Uses the X values just assigned, so points keep the same spacing as in the
                    ' report version.
                    Serie.Points.AddXY(Punto.XValue, Punto.YValue)
                Next
                Grafico.Series.Add(Serie)
            Next
            lstRet.Add(Grafico)
        Next

        Return lstRet
    End Function

End Class
