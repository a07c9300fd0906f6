Imports modEntities
Imports Telerik.Reporting.Processing

''' <summary>The reports of FrmReportes.10 loaded on rows inserted in May 2019 for the client 990010, read through their listing.</summary>
Public Class Reportes10Tests

    Private Const Cliente As Integer = 990010

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>Clears the client's invoices and opens the session on the start's rows.</summary>
    Private Shared Sub Preparar()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE p FROM pago p JOIN factura f ON f.id = p.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE fl FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE FROM factura WHERE entidad_id = @p0", Cliente)
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'JUAN')", Cliente)
    End Sub

    ''' <summary>An invoice of the client in branch 1 by user 1 with one line of cantidad x precio, paid in cash.</summary>
    Private Shared Function Factura(fecha As Date, tipo As String, descripcion As String, cantidad As Decimal, precio As Decimal, Optional conciliado As Boolean = True, Optional ticket As String = "", Optional servicio As Integer = 0) As Integer
        Dim id = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, ticket_proforma) VALUES (@p0, 1, 1, @p1, @p2, 'B', @p3, @p4, @p5)", Cliente, fecha, tipo, "0001-" & fecha.Day, conciliado, ticket)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, servicio_id) VALUES (@p0, @p1, @p2, @p3, @p4)", id, descripcion, cantidad, precio, servicio)
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, @p2)", id, FormaPago(), cantidad * precio)
        Return id
    End Function

    Private Shared Function FormaPago() As Integer
        Dim id = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM forma_pago WHERE nombre = 'EFECTIVO PRUEBA'")
        Return If(id Is Nothing, Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('EFECTIVO PRUEBA', 'EFECTIVO')"), CInt(id))
    End Function

    ' A credit note subtracts from its user's total; another month is out.
    <Fact>
    Public Sub VentasSumaPorUsuarioConNotasDeCreditoRestando()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 2, 100)
        Factura(#2019-05-11 10:00:00#, "NOTA DE CREDITO", "MESA", 1, 50)
        Factura(#2019-06-01 10:00:00#, "VENTA", "MESA", 1, 999)
        Dim r As New rptVentas(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2019-05-01#, #2019-05-31#, Nothing, 0, 0, False)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("admin | 2 | 150.00", Listado)
        Assert.Contains("txtTotal: Total: 150.00", Listado)
    End Sub

    ' The conciliated filter drops the unconciliated sale; each sale shows its client and payments.
    <Fact>
    Public Sub VentasGarsaniaListaCadaVentaConciliada()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "SILLA", 1, 80)
        Factura(#2019-05-12 10:00:00#, "VENTA", "SILLA", 1, 30, conciliado:=False)
        Dim r As New rptVentasGarsania(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2019-05-01#, #2019-05-31#, True, 0)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("FC B 0001-10 | PEREZ, JUAN | admin | EFECTIVO PRUEBA: 80.00 | 80.00", Listado)
        Assert.DoesNotContain("0001-12", Listado)
    End Sub

    <Fact>
    Public Sub VentasYProductosListaLasLineas()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "LAMPARA", 3, 20)
        Dim r As New rptVentasYProductos(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2019-05-01#, #2019-05-31#, Nothing, 0)
        Assert.Contains("| PEREZ, JUAN | LAMPARA | 3.0000 | 20.0000 | 60.00", ReportProcessor.Listar(r))
    End Sub

    ' Only the sales whose ticket is a reservation ("R nnn") are listed.
    <Fact>
    Public Sub ControlReservasSoloLasReservas()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MENU", 2, 15, ticket:="R 00000042")
        Factura(#2019-05-10 11:00:00#, "VENTA", "MENU", 1, 15, ticket:="L 00000043")
        Dim r As New rptControlReservas()
        r.CargarDatos(#2019-05-01#, #2019-05-31#, Nothing)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("00000042 |", Listado)
        Assert.DoesNotContain("00000043", Listado)
        Assert.Contains("txtTotal: Reservas: 1  Total: 30.00", Listado)
    End Sub

    <Fact>
    Public Sub ProductoServiciosVendidosAgrupaPorTipoYDescripcion()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 2, 100)
        Factura(#2019-05-11 10:00:00#, "VENTA", "MESA", 1, 100)
        Factura(#2019-05-12 10:00:00#, "VENTA", "INSTALACION", 1, 40, servicio:=5)
        Dim r As New rptProductoServiciosVendidos()
        r.CargarDatos(#2019-05-01#, #2019-05-31#, sucursal.GetById(1), Nothing)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("PRODUCTO | MESA | 3.0000 | 300.00", Listado)
        Assert.Contains("SERVICIO | INSTALACION | 1.0000 | 40.00", Listado)
    End Sub

    ' The brand text picks the products of the brands whose name contains it.
    <Fact>
    Public Sub ProductosVendidosFiltraPorMarca()
        Preparar()
        Dim Marca = Sql("INSERT INTO marca (descripcion) VALUES ('ACME PRUEBA10')")
        Dim Otra = Sql("INSERT INTO marca (descripcion) VALUES ('OTRA PRUEBA10')")
        Dim P1 = Sql("INSERT INTO producto (descripcion, marca_id) VALUES ('TALADRO', @p0)", Marca)
        Dim P2 = Sql("INSERT INTO producto (descripcion, marca_id) VALUES ('SIERRA', @p0)", Otra)
        Dim F1 = Factura(#2019-05-10 10:00:00#, "VENTA", "TALADRO", 2, 50)
        Dim F2 = Factura(#2019-05-10 11:00:00#, "VENTA", "SIERRA", 1, 70)
        Sql("UPDATE factura_linea SET producto_id = @p0 WHERE factura_id = @p1", P1, F1)
        Sql("UPDATE factura_linea SET producto_id = @p0 WHERE factura_id = @p1", P2, F2)
        Dim r As New rptProductosVendidos(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2019-05-01#, #2019-05-31#, "acme")
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("ACME PRUEBA10 | TALADRO | 2.0000 | 100.00", Listado)
        Assert.DoesNotContain("SIERRA", Listado)
    End Sub

    <Fact>
    Public Sub ContratosVendidosListaLasLineasDeServicios()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "ABONO MENSUAL", 1, 25, servicio:=3)
        Factura(#2019-05-10 11:00:00#, "VENTA", "MESA", 1, 10)
        Dim r As New rptContratosVendidos(ClsVariablesSesion.Instancia)
        r.CargarDatos()
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("| PEREZ, JUAN | ABONO MENSUAL | 0 | 25.00", Listado)
        Assert.DoesNotContain("| MESA |", Listado)
    End Sub

    ' The combo's text filters conciliated sales; the payments are summed by form of payment.
    <Fact>
    Public Sub ResumenVentaDetalladaTotalizaPorFormaDePago()
        Preparar()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 1, 100)
        Factura(#2019-05-10 12:00:00#, "VENTA", "MESA", 1, 60)
        Factura(#2019-05-10 13:00:00#, "VENTA", "MESA", 1, 7, conciliado:=False)
        Dim r As New rptResumenVentaDetallada(ClsVariablesSesion.Instancia)
        r.CargarDatos(#2019-05-10#, #2019-05-10#, sucursal.GetById(1), "SI", 0, False, False, False, 0)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("EFECTIVO PRUEBA | 160.00", Listado)
        Assert.Contains("txtTotal: Comprobantes: 2  Total: 160.00", Listado)
    End Sub

End Class
