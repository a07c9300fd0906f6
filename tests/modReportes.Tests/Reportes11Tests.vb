Imports modEntities
Imports Telerik.Reporting.Processing

''' <summary>The reports of FrmReportes.11 loaded on rows inserted in March 2018 for the client 990011, read through their listing.</summary>
Public Class Reportes11Tests

    Private Const Cliente As Integer = 990011

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>Clears the client's documents and opens the session on the start's rows.</summary>
    Private Shared Sub Preparar()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE hrc FROM hoja_ruta_comprobante hrc JOIN factura f ON f.id IN (hrc.factura_id, hrc.nota_credito_id) WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE fl FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE FROM factura WHERE entidad_id = @p0", Cliente)
        Sql("DELETE rl FROM recibo_linea rl JOIN recibo r ON r.id = rl.recibo_id WHERE r.cliente_id = @p0", Cliente)
        Sql("DELETE FROM recibo WHERE cliente_id = @p0", Cliente)
        Sql("DELETE FROM cliente_sucursal WHERE cliente_id = @p0", Cliente)
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'GOMEZ', 'ANA')", Cliente)
    End Sub

    Private Shared Function Factura(fecha As Date, tipo As String, descripcion As String, cantidad As Decimal, precio As Decimal, Optional conciliado As Boolean = True, Optional observacion As String = "", Optional clienteSucursal As Integer = 0) As Integer
        Dim id = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, cliente_sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, observacion) VALUES (@p0, 1, 1, @p1, @p2, @p3, 'B', @p4, @p5, @p6)",
                     Cliente, clienteSucursal, fecha, tipo, "0001-" & fecha.Day, conciliado, observacion)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, @p1, @p2, @p3)", id, descripcion, cantidad, precio)
        Return id
    End Function

    ' Credit notes are counted per seller and reason; a sale is not.
    <Fact>
    Public Sub MotivosNCporVendedorCuentaPorMotivo()
        Preparar()
        Factura(#2018-03-05#, "NOTA DE CREDITO", "MESA", 1, 40, observacion:="ROTURA")
        Factura(#2018-03-06#, "NOTA DE CREDITO", "SILLA", 2, 10, observacion:="ROTURA")
        Factura(#2018-03-06#, "VENTA", "SILLA", 1, 99, observacion:="ROTURA")
        Dim r As New rptInformeMotivosNCporVendedor
        r.CargarDatos(#2018-03-01#, #2018-03-31#)
        Assert.Contains("admin | ROTURA | 2 | 60.0000", ReportProcessor.Listar(r))
    End Sub

    ' A route sheet with two invoices of a zone and one credit note: one returned of two to deliver.
    <Fact>
    Public Sub MotivosNCporVendedorCantidadPorChoferYZona()
        Preparar()
        Dim Zona = Sql("INSERT INTO zona (nombre) VALUES ('NORTE')")
        Dim CliSuc = Sql("INSERT INTO cliente_sucursal (cliente_id, zona_id) VALUES (@p0, @p1)", Cliente, Zona)
        Dim Hoja = Sql("INSERT INTO hoja_ruta (nro, chofer_id, fecha_despachada) VALUES ('HR1', 1, '2018-03-10')")
        Dim F1 = Factura(#2018-03-09#, "VENTA", "MESA", 1, 40, clienteSucursal:=CliSuc)
        Dim F2 = Factura(#2018-03-09#, "VENTA", "SILLA", 1, 20, clienteSucursal:=CliSuc)
        Dim NC = Factura(#2018-03-10#, "NOTA DE CREDITO", "SILLA", 1, 20, observacion:="AUSENTE", clienteSucursal:=CliSuc)
        Sql("INSERT INTO hoja_ruta_comprobante (hoja_ruta_id, factura_id) VALUES (@p0, @p1), (@p0, @p2)", Hoja, F1, F2)
        Sql("INSERT INTO hoja_ruta_comprobante (hoja_ruta_id, nota_credito_id) VALUES (@p0, @p1)", Hoja, NC)
        Dim r As New rptInformeMotivosNCporVendedorCantidad
        r.CargarDatos(#2018-03-01#, #2018-03-31#)
        Dim d = rptInformeMotivosNCporVendedorCantidad.lstDevoluciones.Single
        Assert.Equal({"NORTE", "AUSENTE", "1"}, {d.nombre_zona, d.motivos, CStr(d.cantidadDevuelta)})
        Assert.Equal(0.5D, rptInformeMotivosNCporVendedorCantidad.getPorcentajeEntregado(Zona, 1, d.cantidadDevuelta))
    End Sub

    ' The chosen year is compared month by month with the current one; another year is out.
    <Fact>
    Public Sub TotalAnualVentasPorMesDelAnioElegido()
        Preparar()
        Factura(#2018-03-05#, "VENTA", "MESA", 2, 50)
        Factura(#2016-03-05#, "VENTA", "MESA", 1, 999)
        Dim r As New rptInformeTotalAnualVentasporMes
        r.CargarDatos(#2018-01-01#, Nothing, New cliente With {.id = Cliente, .apellido = "GOMEZ"})
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains(" | 2018 | 0.00 | 0.00 | 100.00 |", Listado)
        Assert.Contains("Cliente: GOMEZ", Listado)
        Assert.DoesNotContain("2016", Listado)
    End Sub

    ' Only the receipts of the chosen users not yet handed in are pending.
    <Fact>
    Public Sub RecibosPendientesSinEntregar()
        Preparar()
        Dim R1 = Sql("INSERT INTO recibo (nro_recibo, cliente_id, usuario_id, fechahora, entregado) VALUES (71, @p0, 1, '2018-03-05', 0)", Cliente)
        Sql("INSERT INTO recibo (nro_recibo, cliente_id, usuario_id, fechahora, entregado) VALUES (72, @p0, 1, '2018-03-06', 1)", Cliente)
        Sql("INSERT INTO recibo_linea (recibo_id, importe) VALUES (@p0, 35)", R1)
        Dim r As New rptListadoRecibosPendientes
        r.CargarDatos(#2018-03-01#, #2018-03-31#, New List(Of Integer) From {1})
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("| 71 | GOMEZ ANA | admin | 35.0000", Listado)
        Assert.DoesNotContain("| 72 |", Listado)
    End Sub

    ' The conciliated filter drops the other sale's lines; the export gets the same rows.
    <Fact>
    Public Sub VentasDetalladaConciliadasYExportacion()
        Preparar()
        Factura(#2018-03-05#, "VENTA", "LAMPARA", 3, 20)
        Factura(#2018-03-06#, "VENTA", "ESPEJO", 1, 10, conciliado:=False)
        Dim r As New rptVentasDetallada
        r.CargarDatos(#2018-03-01#, #2018-03-31#, True, True)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("| GOMEZ ANA | admin |  | LAMPARA | 3.0000 | 20.0000 | 0.0000 | 60.0000", Listado)
        Assert.DoesNotContain("ESPEJO", Listado)
        Assert.Equal(1, r.exportarExcel.Rows.Count)
    End Sub

    ' Per category, the units in and out of the warehouse in the period and its stock at the end.
    <Fact>
    Public Sub MovimientosDepositoAgrPorCategoria()
        Preparar()
        Sql("DELETE m FROM movimiento m JOIN deposito d ON d.id = m.deposito_id WHERE d.nombre = 'DEP PRUEBA 11'")
        Sql("DELETE FROM deposito WHERE nombre = 'DEP PRUEBA 11'")
        Dim Dep = Sql("INSERT INTO deposito (nombre) VALUES ('DEP PRUEBA 11')")
        Dim Ingreso = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('INGRESO', 'INGRESO')")
        Dim Egreso = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('EGRESO', 'EGRESO')")
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('MUEBLES 11')")
        Dim Prod = Sql("INSERT INTO producto (descripcion, rubro_id) VALUES ('MESA', @p0)", Rubro)
        For Each Mov In {(#2018-02-01#, Ingreso), (#2018-03-05#, Ingreso), (#2018-03-06#, Ingreso), (#2018-03-07#, Egreso), (#2018-04-01#, Egreso)}
            Dim Stk = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Prod)
            Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES (@p0, @p1, @p2, @p3)", Mov.Item1, Stk, Dep, Mov.Item2)
        Next
        Dim r As New rptMovimientosProductosAgr(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2018-03-01#, #2018-03-31#, Nothing, New deposito With {.id = Dep, .nombre = "DEP PRUEBA 11"})
        Assert.Contains("MUEBLES 11 | 2.000 | 1.000 | 2.000", ReportProcessor.Listar(r))
    End Sub

    ' Each payment of a sale is a row of the sales crosstab, counting its amount.
    <Fact>
    Public Sub VentasProductosSinRefinanciacionUnaFilaPorPago()
        Preparar()
        Sql("INSERT IGNORE INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        Dim F = Factura(#2018-03-05#, "VENTA", "MESA", 1, 70)
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, 1, 70)", F)
        Dim r As New rptVentasYProductosSinRefinanciacion
        r.CargarDatos(#2018-03-01#, #2018-03-31#, Nothing, 0, False, True, New List(Of cliente_categoria))
        Dim Crosstab = DirectCast(GetType(rptVentasYProductosSinRefinanciacion).GetProperty("Crosstab1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(r), Telerik.Reporting.Crosstab)
        Dim Fila = DirectCast(Crosstab.DataSource, IEnumerable).Cast(Of Object).Single
        Assert.Equal(70D, CDec(CallByName(Fila, "cantidad", CallType.Get)))
    End Sub

End Class
