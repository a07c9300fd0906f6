Imports System.Text
Imports modReportes
Imports Telerik.Reporting
Imports Telerik.Reporting.Charting
Imports Telerik.Reporting.Processing

Public Class TelerikReportingTests

    Private Shared Function Serie(nombre As String, ParamArray valores As Double()) As ChartSeries
        Dim s As New ChartSeries With {.Name = nombre, .DataLabelsColumn = nombre}
        For i = 0 To valores.Length - 1
            s.Items.Add(New ChartSeriesItem With {.Name = nombre & "_" & i, .YValue = valores(i)})
        Next
        Return s
    End Function

    ' ClsGrafico puts four series a page: five series give two chart reports in the book, and the
    ' rendered listing holds each page's title and observations and every series' values.
    <Fact>
    Public Sub RenderReportListsTheChartPagesOfClsGrafico()
        Dim series = Enumerable.Range(1, 5).Select(Function(n) Serie("S" & n, n * 10, n * 10 + 1)).ToList()
        Dim libro As New ReportBook
        Call New ClsGrafico().ArmarGrafico(libro, series)

        Dim r = New ReportProcessor().RenderReport("PDF", New InstanceReportSource With {.ReportDocument = libro}, Nothing)
        Dim texto = Encoding.UTF8.GetString(r.DocumentBytes)

        Assert.False(r.HasErrors)
        Assert.Equal("pdf", r.Extension)
        Assert.Equal(2, libro.Reports.Count)
        Assert.Contains("tbxTitulo: S1 (Posiciones del 1 al 4)", texto)
        Assert.Contains("tbxTitulo: S5 (Posiciones del 5 al 5)", texto)
        Assert.Contains(" * S1_0", texto)
        Assert.Contains("S4: S4_0=40 | S4_1=41", texto)
        Assert.True(texto.IndexOf("S4: S4_0") < texto.IndexOf("S5: S5_0"))
    End Sub

    ' The viewer shows the listing of the pie chart report that ClsGrafico adds to a book.
    <Fact>
    Public Sub ViewerShowsTheListingOfTheReport()
        Dim libro As New ReportBook
        Call New ClsGrafico().ArmarGraficoTorta(libro, New List(Of ChartSeries) From {Serie("Ventas", 7, 3)})
        Using visor As New Telerik.ReportViewer.WinForms.ReportViewer
            visor.Report = libro
            visor.RefreshReport()

            Assert.Equal(Telerik.ReportViewer.WinForms.ProcessingState.Ready, visor.ProcessingState)
            Assert.Contains("tbxTitulo: Ventas", visor.Listado)
            Assert.Contains("Ventas: Ventas_0=7 | Ventas_1=3", visor.Listado)
        End Using
    End Sub

End Class
