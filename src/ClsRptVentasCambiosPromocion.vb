' Builds a Telerik report book of sales, exchange and promotion totals for a date range, plus a
' chart built from the same figures. The public entry shows a progress form and calls
' ProcesarConsulta. ProcesarConsulta runs the work on a background task while the calling thread
' keeps pumping UI messages until the task ends. Inside the task, getConsulta loads VENTA
' invoices, their lines, client branches and products, then aggregates them per zone and rubro.
' Its rows feed both the report crosstab and one chart series per row. getCT holds a zone-only
' variant of the aggregation that returns a Crosstab.
Imports modEntities
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports Telerik.Reporting.Charting
Public Class ClsRptVentasCambiosPromocion

    ''' <summary>
    ''' The progress form is closed on both success and failure, so it does not stay open when
    ''' ProcesarConsulta throws; the exception is then passed on to the caller.
    ''' </summary>
    Public Function getTotalVentasCambiosPromocionesPorZona(desde As Date, hasta As Date) As ReportBook
        Dim fWait As New Form
        Try

            fWait = CargarBarraDeProgreso()
            Dim mReportBook As New ReportBook
            mReportBook = ProcesarConsulta(desde, hasta)
            CerrarBarraDeProgreso(fWait)
            Return mReportBook
        Catch ex As Exception
            CerrarBarraDeProgreso(fWait)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Aggregates lines per zone only, taking each invoice's branch id from its
    ''' "cliente_sucursal_id" additional value. Returns a Crosstab whose DataSource is the list of
    ''' per-zone rows.
    ''' </summary>
    Private Function getCT(desde As DateTime, hasta As DateTime) As Crosstab
        Dim ReturnValue As New Telerik.Reporting.Crosstab
        Dim lstFactura As New List(Of factura)
        Dim lstLineas As New List(Of factura_linea)
        Dim tFac As New List(Of String)
        tFac.Add("VENTA")
        Dim lstClientesSucursal As New List(Of cliente_sucursal)

        lstFactura = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn,
                                                  desde, hasta, Nothing, tFac)

        Dim facIds = lstFactura.Select(Function(f) f.id).Distinct().ToList()
        lstLineas = factura_linea.FillListByFacturaIDS(facIds, ClsVariablesSesion.Instancia.getConn)
        lstFactura = factura.CargarRelaciones(lstFactura, lstLineas, True)

        Dim lstCSIDsEnUso = lstFactura.Select(Function(f) CInt(f.getAdicional("cliente_sucursal_id"))).Distinct().ToList()
        lstClientesSucursal = cliente_sucursal.FillListByClienteSucursalIds(lstCSIDsEnUso, ClsVariablesSesion.Instancia.getConn)

        ' The inner join drops lines whose invoice branch was not loaded. totalVendido counts
        ' non-exchange lines with an order-line bonus below 100. totalPromocion counts exchange
        ' lines at precio times cantidad, rounded to 2 decimals. totalCambio counts non-exchange
        ' lines whose bonus is exactly 100. Each per-line amount goes through CInt, which rounds
        ' halves to even, so 12.5 becomes 12 and 13.5 becomes 14.
        Dim ven = From fl In lstLineas
                  Join cs In lstClientesSucursal On CInt(fl.Factura.getAdicional("cliente_sucursal_id")) Equals cs.id
                  Group By zona_id = cs.zona_id
                  Into Group
                  Select zona_id, nombre_zona = Group.First.cs.Zona.v_CodNombre, nombre_usuarioZona = CType(Group.First.cs.Zona.Usuario, entidad).AyN, totalVendido = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = False AndAlso x.fl.Pedido_linea.bonificacion < 100, x.fl.v_Subtotal, 0))), totalPromocion = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = True, Math.Round(x.fl.precio * x.fl.cantidad, 2), 0))), totalCambio = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = False AndAlso x.fl.Pedido_linea.bonificacion = 100, Math.Round(x.fl.precio * x.fl.cantidad, 2), 0)))

        ReturnValue.DataSource = ven.ToList
        Return ReturnValue
    End Function

    ''' <summary>
    ''' Has no declared return type, so the sorted list of anonymous rows reaches callers as Object
    ''' and is read late bound, as ProcesarConsulta does with r.nombre_zona.
    ''' </summary>
    Private Function getConsulta(desde As DateTime, hasta As DateTime)
        Dim lstFactura As New List(Of factura)
        Dim lstLineas As New List(Of factura_linea)
        Dim tFac As New List(Of String)
        tFac.Add("VENTA")
        Dim lstClientesSucursal As New List(Of cliente_sucursal)

        lstFactura = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn,
                                                  desde, hasta, Nothing, tFac, 0, 0, 0, 0, False)

        Dim facIds = lstFactura.Select(Function(f) f.id).Distinct().ToList()
        lstLineas = factura_linea.FillListByFacturaIDS(facIds, ClsVariablesSesion.Instancia.getConn)
        lstFactura = factura.CargarRelaciones(lstFactura, lstLineas, True)

        Dim lstCSIDsEnUso = lstFactura.Select(Function(f) f.ClienteSucursal.id).Distinct.ToList
        lstClientesSucursal = cliente_sucursal.FillListByClienteSucursalIds(lstCSIDsEnUso, ClsVariablesSesion.Instancia.getConn)

        ' Collects distinct product ids for lines without a positive producto_id, read from the
        ' "producto_id" additional value only when it is numeric and positive. All such products
        ' are then loaded in a single call.
        Dim lstProductosIds As New List(Of Integer)
        For Each fl In lstLineas
            If fl.producto_id <= 0 Then
                Dim strPID As String = fl.getAdicional("producto_id")
                If Not String.IsNullOrWhiteSpace(strPID) AndAlso IsNumeric(strPID) AndAlso CInt(strPID) > 0 Then
                    Dim iPID As Integer = strPID
                    If Not lstProductosIds.Exists(Function(x) x = iPID) Then
                        lstProductosIds.Add(iPID)
                    End If
                End If
            End If
        Next
        Dim lstProductos = producto.FillListByIds(lstProductosIds, ClsVariablesSesion.Instancia.getConn)


        ' Links each line to its invoice and gives it an empty price list. For the same lines as
        ' above, it fills producto_id and Producto from the loaded products. The grouping below
        ' reads fl.Producto.rubro_id and its Rubro, so it relies on Producto being set for every
        ' joined line.
        For Each fl In lstLineas
            fl.Factura = lstFactura.Find(Function(f) f.id = fl.factura_id)
            fl.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
            If fl.producto_id <= 0 Then
                Dim strPID As String = fl.getAdicional("producto_id")
                If Not String.IsNullOrWhiteSpace(strPID) AndAlso IsNumeric(strPID) AndAlso CInt(strPID) > 0 Then
                    Dim iPID As Integer = strPID
                    fl.producto_id = iPID
                    fl.Producto = lstProductos.Find(Function(x) x.id = iPID)
                End If
            End If
        Next

        ' Groups by zone and rubro. totalVendido takes non-exchange lines with a unit bonus below
        ' 100. totalPromocion sums precio times cantidad of exchange lines. totalCambioPromocion
        ' sums vBonificacionUnitaria times cantidad for non-exchange lines whose
        ' vAdicPorcPromocion is 100; for example, 3.5 times 4 gives 14. Each value is converted
        ' with CInt per line.
        Dim ven = From fl In lstLineas
                  Join cs In lstClientesSucursal On fl.Factura.ClienteSucursal.id Equals cs.id
                  Group By zona_id = cs.zona_id, rubro_id = fl.Producto.rubro_id
                  Into Group
                  Select zona_id, rubro_id, nombre_zona = Group.First.cs.Zona.v_CodNombre, nombre_usuarioZona = CType(Group.First.cs.Zona.Usuario, entidad).AyN, descRubro = Group.First.fl.Producto.Rubro.descripcion, totalVendido = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = False AndAlso x.fl.vBonificacionUnitaria < 100, x.fl.v_Subtotal, 0))), totalPromocion = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = True, x.fl.precio * x.fl.cantidad, 0))), totalCambioPromocion = Group.Sum(Function(x) CInt(IIf(x.fl.vEsCambio = False AndAlso x.fl.vAdicPorcPromocion = 100, x.fl.vBonificacionUnitaria * x.fl.cantidad, 0)))

        ' Ranks the rows by totalVendido, highest first; the chart series are later created in
        ' this order.
        Dim lstReturnValue = ven.OrderByDescending(Function(a) a.totalVendido).ToList
        Return lstReturnValue
    End Function

    Private Function ProcesarConsulta(desde As Date, hasta As Date) As ReportBook
        Dim ReturnValue As New ReportBook
        ' Everything that fills ReturnValue runs inside this task, including the query, the
        ' report, its crosstab data and the chart.
        Dim tarea As New Task(Sub()
                                  Dim ct As New Telerik.Reporting.Crosstab
                                  Dim reporte As New rptVentasCambioPromocion
                                  Dim objConsulta
                                  Dim lstSeries As New List(Of Telerik.Reporting.Charting.ChartSeries)
                                  Dim csVendidos As ChartSeries
                                  Dim oClsGraf As New ClsGrafico

                                  objConsulta = getConsulta(desde, hasta)

                                  ct.DataSource = objConsulta
                                  reporte.CargarDatos(desde, hasta, ct)
                                  ReturnValue.Reports.Add(reporte)

                                  ' Only the first report in the book gets the reset numbering
                                  ' style; here it is the single report just added.
                                  ReturnValue.Reports(0).PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumberingAndCount

                                  ' Creates one series per row, named after the zone. Because rows
                                  ' are per zone and rubro, the same zone name can appear on
                                  ' several series. The three items are, in order: totalVendido,
                                  ' totalCambioPromocion and totalPromocion.
                                  For Each r In objConsulta
                                      csVendidos = New ChartSeries
                                      csVendidos.DataLabelsColumn = "Ranking de ventas por zona"
                                      csVendidos.Name = r.nombre_zona
                                      Dim chartSeriesItemVenta As ChartSeriesItem = New ChartSeriesItem
                                      chartSeriesItemVenta.Name = "Ventas (1er Columna)"
                                      chartSeriesItemVenta.YValue = r.totalVendido
                                      chartSeriesItemVenta.Label.TextBlock.Text = r.totalVendido
                                      csVendidos.Items.Add(chartSeriesItemVenta)
                                      Dim chartSeriesItemCambio As ChartSeriesItem = New ChartSeriesItem
                                      chartSeriesItemCambio.Name = "Cambios (2da Columna)"
                                      chartSeriesItemCambio.YValue = r.totalCambioPromocion
                                      chartSeriesItemCambio.Label.TextBlock.Text = r.totalCambioPromocion
                                      csVendidos.Items.Add(chartSeriesItemCambio)
                                      Dim chartSeriesItemPromo As ChartSeriesItem = New ChartSeriesItem
                                      chartSeriesItemPromo.Name = "Promoción (3ra Columna)"
                                      chartSeriesItemPromo.YValue = r.totalPromocion
                                      chartSeriesItemPromo.Label.TextBlock.Text = r.totalPromocion
                                      csVendidos.Items.Add(chartSeriesItemPromo)
                                      lstSeries.Add(csVendidos)
                                  Next

                                  ' ArmarGrafico receives the whole book together with the series
                                  ' built above.
                                  Call oClsGraf.ArmarGrafico(ReturnValue, lstSeries)
                              End Sub)
        tarea.Start()
        ' Polls the task while calling DoEvents, so the progress form keeps repainting. A faulted
        ' task is rethrown here as its AggregateException, with the original error wrapped inside
        ' it.
        While tarea.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If tarea.IsFaulted Then
                Throw tarea.Exception
            End If
        End While
        Return ReturnValue

    End Function
End Class
