' Builds a per-client sales and returns summary for the fecha1–fecha2 period and shows it in
' dgvExportarExcel, sorted by invoiced total from highest to lowest.
Imports modEntities

Partial Public Class FrmReportes

#Region "REPORTE RANKING CLIENTE X PRODUCTO X PERIODO"
    Private Sub CalculoDevolucionClientes()
        Dim listado As New List(Of rptRankingCliente.FacturaAuxiliar)

        Try
            Dim InFechaInicio As Date = fecha1
            Dim InFechaFin As Date = fecha2

            ' Any load failure is rethrown to the caller, so the grid keeps its previous contents.
            listado = rptRankingCliente.FacturaAuxiliar.FillListByDesdeHasta(InFechaInicio, InFechaFin, ClsVariablesSesion.Instancia.getConn)

        Catch ex As Exception
            Throw ex
        End Try

        ' Example: totalFc 1000, totalNC -50 and 10 invoices give Total_Ventas 950,
        ' Porcentaje_Devolucion 5 and Promedio_Venta 95; a zero invoice total or zero invoice
        ' count yields 0 instead of dividing.
        Dim listadoSR = (From fa In listado
                         Let Total_Ventas As Decimal = Math.Round(fa.totalFc + fa.totalNC, 2)
                         Select fa.cliente,
                         fa.zona,
                         fa.usuario,
                         Ultima_Compra = fa.ultimaCompra.ToShortDateString,
                         fa.cantidadFactura,
                         Total_Facturas = Math.Round(fa.totalFc, 2),
                         fa.cantidadNC,
                         Total_NC = Math.Round(fa.totalNC, 2),
                         Total_Ventas,
                         Porcentaje_Devolucion = Math.Round(If(Math.Round(fa.totalFc, 2) > 0, -1 * fa.totalNC * 100 / fa.totalFc, 0), 2),
                         Promedio_Venta = Math.Round(If(fa.cantidadFactura > 0, Total_Ventas / fa.cantidadFactura, 0), 2)) _
            .OrderByDescending(Function(a) a.Total_Facturas) _
            .ToList
        ' The grid's column headers come from the property names of the anonymous type above.
        dgvExportarExcel.DataSource = listadoSR
    End Sub
#End Region

End Class
