Imports System.Windows.Forms
Imports modReportes
Imports Telerik.Reporting.Charting

Public Class GraficosTests

    ' A caller's chart dialog: getGraficos puts four series a chart, so five give two; the dialog shows the
    ' title and Sí/No, its right arrow steps to the second chart and wraps to the first, and Enter answers Yes.
    <Fact>
    Public Sub FrmGraficosMuestraLosGraficos()
        Dim Series = Enumerable.Range(1, 5).Select(Function(i) New ChartSeries With {.Name = "Vendedor " & i}).ToList
        Dim Charts = New ClsGrafico().getGraficos(Series)
        Assert.Equal(2, Charts.Count)
        Assert.Equal({"Vendedor 5"}, Charts(1).Series.Select(Function(s) s.LegendText))

        Dim Frm As New FrmGraficos("Ventas por vendedor", Charts, MessageBoxButtons.YesNo)
        Dim Vistos As New List(Of String)
        Dim Flechas As New List(Of Object)
        Dim Respuesta As DialogResult
        Mensajes(Sub() Respuesta = Frm.ShowDialog(),
                 Function(F)
                     If Vistos.Count > 0 Then Return True
                     Vistos.AddRange({"lblTitulo", "btn1", "btn2"}.Select(Function(n) Control(F, n).Text))
                     ' The dialog shows the caller's first chart; an arrow puts the one chosen in its place.
                     For i = 1 To 2
                         CType(Control(F, "btnRight"), Button).PerformClick()
                         Flechas.Add(Control(F, "gbx").Controls.OfType(Of DataVisualization.Charting.Chart).Single)
                     Next
                     ' Enter as the message loop hands it on: pre-processed on the focused button (Sí).
                     Dim Enter = Message.Create(F.ActiveControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
                     F.ActiveControl.PreProcessMessage(Enter)
                     Return True
                 End Function)
        Assert.Equal({"Ventas por vendedor", "Sí", "No"}, Vistos)
        Assert.Same(Charts(1), Flechas(0))
        Assert.Same(Charts(0), Flechas(1))
        Assert.Equal(DialogResult.Yes, Respuesta)
    End Sub

End Class
