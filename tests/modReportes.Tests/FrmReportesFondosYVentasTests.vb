Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.FondosYVentas as the start runs them: the form opened with the report's name (its
''' setup phase), the period and filters set, Aceptar, then the listing its viewer shows. Sales are of
''' the client 990010 in May 2019.
''' </summary>
Public Class FrmReportesFondosYVentasTests

    Private Const Cliente As Integer = 990010

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The viewer's listing of the report named Nombre, on the dates Desde..Hasta and the filters Filtros sets.</summary>
    Private Shared Function Listar(Nombre As String, Desde As Date, Hasta As Date, Optional Filtros As Action(Of FrmReportes) = Nothing) As String
        Dim Frm = Abrir(Nombre, Desde, Hasta)
        Filtros?.Invoke(Frm)
        Assert.Empty(Pulsar(Frm))
        Dim Texto = Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    ''' <summary>The messages Aceptar shows on the report named Nombre with Desde..Hasta and the filters Filtros sets.</summary>
    Private Shared Function Avisos(Nombre As String, Desde As Date, Hasta As Date, Optional Filtros As Action(Of FrmReportes) = Nothing) As List(Of String)
        Dim Frm = Abrir(Nombre, Desde, Hasta)
        Filtros?.Invoke(Frm)
        Dim Mensajes = Pulsar(Frm)
        Frm.Close()
        Return Mensajes
    End Function

    ''' <summary>The client and a second user, clerk, of branch 1.</summary>
    Private Shared Sub Clientes()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'JUAN'), (2, 'GOMEZ', 'ANA')", Cliente)
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'clerk')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (2, 1)")
    End Sub

    ''' <summary>An invoice of the client with one line of cantidad x precio, paid in cash.</summary>
    Private Shared Function Factura(fecha As Date, tipo As String, descripcion As String, cantidad As Decimal, precio As Decimal, Optional conciliado As Boolean = True,
                                    Optional ticket As String = "", Optional servicio As Integer = 0, Optional usuario As Integer = 1) As Integer
        Dim id = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, ticket_proforma) VALUES (@p0, @p1, 1, @p2, @p3, 'B', @p4, @p5, @p6)",
                     Cliente, usuario, fecha, tipo, "0001-" & fecha.Day & fecha.Hour, conciliado, ticket)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, servicio_id) VALUES (@p0, @p1, @p2, @p3, @p4)", id, descripcion, cantidad, precio, servicio)
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, @p2)", id, FormaPago(), cantidad * precio)
        Return id
    End Function

    Private Shared Function FormaPago() As Integer
        Dim id = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM forma_pago WHERE nombre = 'EFECTIVO PRUEBA'")
        Return If(id Is Nothing, Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('EFECTIVO PRUEBA', 'EFECTIVO', 11110000)"), CInt(id))
    End Function

    ''' <summary>Goods income 51100000 and expenses 42000000 (the settings' defaults), with a child each, and one entry of each in May 2019.</summary>
    Private Shared Sub Cuentas(Optional Real As Boolean = True)
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (51100000, 0, 'INGRESOS VENTAS MERCADERIA'), (51110000, 51100000, 'VENTAS MOSTRADOR'), (42000000, 0, 'GASTOS GENERALES'), (42100000, 42000000, 'ALQUILERES')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora, fecha_operacion) VALUES (9910, 1, 1, '2019-05-10', '2019-05-10'), (9911, 1, 1, '2019-05-12', '2019-05-12')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento, reg_real) VALUES (9910, 51110000, 1, 0, 1500, '2019-05-10', @p0), (9911, 42100000, 1, 400, 0, '2019-05-12', @p0), (9911, 42100000, 1, 99, 0, '2019-06-12', @p0)", Real)
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' A sale of a child of the goods income account is a product sale; an expense under 42000000 groups under it.
    <Fact>
    Public Sub EstadoResultadosAgrupaVentasYEgresosDelPeriodo()
        Cuentas()
        Dim Listado = Listar("EstadoResultados", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTOS | 1 | ", Listado)
        Assert.Contains("| 51110000 | 51100000 | 1 | VENTAS MOSTRADOR | INGRESOS VENTAS MERCADERIA | 0 | 0 | 0 | CASA CENTRAL | 0,0000 | 1500,0000 |", Listado)
        Assert.Contains("| 42100000 | 42000000 | 1 | ALQUILERES | GASTOS GENERALES | 0 | 0 | 0 | CASA CENTRAL | 400,0000 | 0,0000 |", Listado)
        Assert.DoesNotContain("99,0000", Listado)
    End Sub

    ' The semester report takes the entries not real (it passes Real = False) and the clients' current
    ' account debts due up to the end, read through the CTA CTE payment form's parent account.
    <Fact>
    Public Sub ReporteSemestralVentasEgresosYDeudasDeClientes()
        Cuentas(Real:=False)
        Clientes()
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11410000, 0, 'DEUDORES POR VENTAS'), (11410001, 11410000, 'CLIENTES CTA CTE')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 11410001)")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante) VALUES (9910, 11410001, @p0, 1, 700, 0, '2019-05-20', 'FC 1')", Cliente)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Listado = Listar("ReporteSemestral", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTOS | 1 | ", Listado)
        Assert.Contains("| 51110000 | 51100000 | 1 | VENTAS MOSTRADOR |", Listado)
        Assert.Contains("EGRESOS | 3 | ", Listado)
        Assert.Contains("CUENTAS | 4 | ", Listado)
        Assert.Contains("700,0000 | 0,0000 |", Listado)
    End Sub

    ' A credit note subtracts from its user's total; another month is out. The branch variant takes the chosen branch, "(TODAS)" every branch.
    <Fact>
    Public Sub VentasResUsuSumaPorUsuarioConNotasDeCreditoRestando()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 2, 100)
        Factura(#2019-05-11 10:00:00#, "NOTA DE CREDITO", "MESA", 1, 50)
        Factura(#2019-06-01 10:00:00#, "VENTA", "MESA", 1, 999)
        For Each Nombre In {"ReporteVentasResUsu", "ReporteVentasResUsuSucursal"}
            Dim Listado = Listar(Nombre, #2019-05-01#, #2019-05-31#)
            Assert.Contains("admin | 2 | 150,00", Listado)
            Assert.Contains("txtTotal: Total: 150,00", Listado)
        Next
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        Sql("UPDATE factura SET sucursal_id = 2 WHERE id = @p0", Factura(#2019-05-12 10:00:00#, "VENTA", "SILLA", 1, 30))
        Assert.Contains("admin | 2 | 150,00", Listar("ReporteVentasResUsuSucursal", #2019-05-01#, #2019-05-31#))
        Dim Todas = Listar("ReporteVentasResUsuSucursal", #2019-05-01#, #2019-05-31#, Sub(f) CType(Control(f, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of ComboBox).Single(Function(c) TypeOf c.SelectedItem Is sucursal).SelectedIndex = 0)
        Assert.Contains("txtFechas: (TODAS)", Todas)
        Assert.Contains("admin | 3 | 180,00", Todas)
    End Sub

    ' The conciliated filter (hidden: REPORTE_DEFECTO) drops the unconciliated sale; each sale shows its client and payments.
    <Fact>
    Public Sub ReporteVentasListaCadaVentaConciliada()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "SILLA", 1, 80)
        Factura(#2019-05-12 10:00:00#, "VENTA", "SILLA", 1, 30, conciliado:=False)
        Dim Listado = Listar("ReporteVentas", #2019-05-01#, #2019-05-31#)
        Assert.Contains("FC B 0001-1010 | PEREZ, JUAN | admin | EFECTIVO PRUEBA: 80,00 | 80,00", Listado)
        Assert.DoesNotContain("0001-1210", Listado)
    End Sub

    ' Only the chosen user's sales; with no user chosen, reading the selection fails.
    <Fact>
    Public Sub ReporteVentasPorHorarioDelUsuarioElegido()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "SILLA", 1, 80)
        Factura(#2019-05-10 11:00:00#, "VENTA", "MESA", 1, 30, usuario:=2)
        Dim Listado = Listar("ReporteVentasPorHorario", #2019-05-01#, #2019-05-31#, Sub(f) CType(Control(f, "cbxRadUsuarios"), Telerik.WinControls.UI.RadDropDownList).SelectedValue = 2)
        Assert.Contains("Usuario: clerk", Listado)
        Assert.Contains("| clerk | EFECTIVO PRUEBA: 30,00 | 30,00", Listado)
        Assert.DoesNotContain("80,00", Listado)
        Dim Frm = Abrir("ReporteVentasPorHorario", #2019-05-01#, #2019-05-31#)
        CType(Control(Frm, "cbxRadUsuarios"), ComboBox).SelectedIndex = -1
        Assert.IsType(Of NullReferenceException)(Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Pulsar(Frm)).InnerException)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ReporteVentasProductosListaLasLineas()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "LAMPARA", 3, 20)
        Assert.Contains("| PEREZ, JUAN | LAMPARA | 3,0000 | 20,0000 | 60,00", Listar("ReporteVentasProductos", #2019-05-01#, #2019-05-31#))
    End Sub

    ' Only the sales whose ticket is a reservation ("R nnn") are listed.
    <Fact>
    Public Sub ReporteControlReservasSoloLasReservas()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MENU", 2, 15, ticket:="R 00000042")
        Factura(#2019-05-10 11:00:00#, "VENTA", "MENU", 1, 15, ticket:="L 00000043")
        Dim Listado = Listar("ReporteControlReservas", #2019-05-01#, #2019-05-31#)
        Assert.Contains("00000042 |", Listado)
        Assert.DoesNotContain("00000043", Listado)
        Assert.Contains("txtTotal: Reservas: 1  Total: 30,00", Listado)
    End Sub

    ' Products and services grouped by kind and description; a period that ends before it starts is refused.
    <Fact>
    Public Sub VentasProductoServiciosAgrupaPorTipoYDescripcion()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 2, 100)
        Factura(#2019-05-11 10:00:00#, "VENTA", "MESA", 1, 100)
        Factura(#2019-05-12 10:00:00#, "VENTA", "INSTALACION", 1, 40, servicio:=5)
        Dim Listado = Listar("VentasProductoServicios", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTO | MESA | 3,0000 | 300,00", Listado)
        Assert.Contains("SERVICIO | INSTALACION | 1,0000 | 40,00", Listado)
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Avisos("VentasProductoServicios", #2019-05-31#, #2019-05-01#))
    End Sub

    ' The brand text picks the products of the brands whose name contains it; a blank brand is asked for.
    <Fact>
    Public Sub ResumenProductosVendidosFiltraPorMarca()
        Clientes()
        Dim Marca = Sql("INSERT INTO marca (descripcion) VALUES ('ACME PRUEBA10')")
        Dim Otra = Sql("INSERT INTO marca (descripcion) VALUES ('OTRA PRUEBA10')")
        Dim P1 = Sql("INSERT INTO producto (descripcion, marca_id) VALUES ('TALADRO', @p0)", Marca)
        Dim P2 = Sql("INSERT INTO producto (descripcion, marca_id) VALUES ('SIERRA', @p0)", Otra)
        Dim F1 = Factura(#2019-05-10 10:00:00#, "VENTA", "TALADRO", 2, 50)
        Dim F2 = Factura(#2019-05-10 11:00:00#, "VENTA", "SIERRA", 1, 70)
        Sql("UPDATE factura_linea SET producto_id = @p0 WHERE factura_id = @p1", P1, F1)
        Sql("UPDATE factura_linea SET producto_id = @p0 WHERE factura_id = @p1", P2, F2)
        Dim Texto = Function(Valor As String) New Action(Of FrmReportes)(Sub(f) CType(Control(f, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of TextBox).Single.Text = Valor)
        Dim Listado = Listar("ResumenProductosVendidos", #2019-05-01#, #2019-05-31#, Texto("acme"))
        Assert.Contains("ACME PRUEBA10 | TALADRO | 2,0000 | 100,00", Listado)
        Assert.DoesNotContain("SIERRA", Listado)
        Assert.Equal({"Debe indicar una marca."}, Avisos("ResumenProductosVendidos", #2019-05-01#, #2019-05-31#, Texto("  ")))
    End Sub

    <Fact>
    Public Sub ServiciosVendidosListaLasLineasDeServicios()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "ABONO MENSUAL", 1, 25, servicio:=3)
        Factura(#2019-05-10 11:00:00#, "VENTA", "MESA", 1, 10)
        Dim Listado = Listar("ServiciosVendidos", #2019-05-01#, #2019-05-31#)
        Assert.Contains("| PEREZ, JUAN | ABONO MENSUAL | 0 | 25,00", Listado)
        Assert.DoesNotContain("| MESA |", Listado)
    End Sub

    ' The hidden conciliated combo sends "SI"; payments are summed by form of payment. The users'
    ' variants keep the session user's sales only.
    <Fact>
    Public Sub ResumenVentaDetalladoTotalizaPorFormaDePago()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 1, 100)
        Factura(#2019-05-10 12:00:00#, "VENTA", "MESA", 1, 60)
        Factura(#2019-05-10 13:00:00#, "VENTA", "MESA", 1, 7, conciliado:=False)
        Factura(#2019-05-10 14:00:00#, "VENTA", "MESA", 1, 5, usuario:=2)
        For Each Nombre In {"ResumenVentaDetallado", "ResumenVentaDetalladoSelSuc"}
            Dim Listado = Listar(Nombre, #2019-05-10#, #2019-05-10#)
            Assert.Contains("EFECTIVO PRUEBA | 165,00", Listado)
            Assert.Contains("txtTotal: Comprobantes: 3  Total: 165,00", Listado)
        Next
        For Each Nombre In {"ResumenVentaDetalladoUsuarios", "ResumenVentaDetalladoSelSucUsuarios"}
            Assert.Contains("txtTotal: Comprobantes: 2  Total: 160,00", Listar(Nombre, #2019-05-10#, #2019-05-10#))
        Next
    End Sub

    <Fact>
    Public Sub ResumenVentaPorSucursalYFormaDePago()
        Clientes()
        Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 1, 100)
        Factura(#2019-06-10 10:00:00#, "VENTA", "MESA", 1, 999)
        Dim Listado = Listar("ResumenVenta", #2019-05-01#, #2019-05-31#)
        Assert.Contains("| EFECTIVO PRUEBA | 100,0000", Listado)
        Assert.DoesNotContain("999,0000", Listado)
    End Sub

    ' The invoices a route sheet delivered, by their zone's driver, and the ones delivered at the counter, one without client
    ' branch; an undelivered one is out.
    <Fact>
    Public Sub ReporteVentasRepartidorFacturasEntregadasYDirectas()
        Clientes()
        Sql("INSERT INTO zona (id, nombre, usuario_chofer_id) VALUES (1, 'NORTE', 2)")
        Sql("INSERT INTO cliente_sucursal (id, cliente_id, nombre, zona_id) VALUES (1, @p0, 'LOCAL', 1)", Cliente)
        Dim Entregada = Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 1, 100)
        Dim Directa = Factura(#2019-05-10 11:00:00#, "VENTA", "SILLA", 1, 40)
        Dim NoEntregada = Factura(#2019-05-10 12:00:00#, "VENTA", "BANCO", 1, 7)
        Sql("UPDATE factura SET cliente_sucursal_id = 1")
        Dim SinSucursal = Factura(#2019-05-10 13:00:00#, "VENTA", "SOFA", 1, 60)
        Sql("UPDATE factura SET entrega_local = 1 WHERE id IN (@p0, @p1)", Directa, SinSucursal)
        Sql("INSERT INTO hoja_ruta (id, nro) VALUES (1, 'HR 1')")
        Sql("INSERT INTO hoja_ruta_comprobante (hoja_ruta_id, factura_id, estado) VALUES (1, @p0, 'ENTREGADO'), (1, @p1, 'NO ENTREGADO')", Entregada, NoEntregada)
        Dim Frm = Abrir("ReporteVentasRepartidor", #2019-05-10#, #2019-05-10#)
        Assert.Empty(Pulsar(Frm))
        Dim Listado = Formulario.Listado(Frm)
        ' The driver filter offers the zone's driver once, though three invoices are of its zone.
        Dim Choferes = CType(Reporte(Frm).ReportParameters("parRepartidor").AvailableValues.DataSource, List(Of usuario))
        Frm.Close()
        Assert.Single(Choferes, Function(u) u.usuario = "clerk")
        Assert.Contains("| ENTREGADO | ACTIVO | PEREZ, JUAN | PEREZ, JUAN | 100,00 | 1 | NORTE | clerk | False |", Listado)
        Assert.Contains("| VENTA | 0000-1011 | 40,00 |", Listado)
        Assert.DoesNotContain("7,00", Listado)
        Assert.Contains("| VENTA | 0000-1013 | 60,00 |", Listado)
    End Sub

    ''' <summary>A table of recipe 3 x WOOD, a chair without one, and a job (assembly), all of category FURNITURE, each sold once; the chair by the clerk.</summary>
    Private Shared Sub Productos()
        Clientes()
        Sql("INSERT INTO rubro (id, descripcion) VALUES (1, 'MUEBLES')")
        Sql("INSERT INTO producto (id, descripcion, rubro_id) VALUES (1, 'MESA', 1), (2, 'MADERA', 1), (3, 'SILLA', 1)")
        Sql("INSERT INTO receta (id, producto_id) VALUES (1, 1)")
        Sql("INSERT INTO receta_producto (receta_id, producto_id, cantidad) VALUES (1, 2, 3)")
        Sql("INSERT INTO trabajo (id, descripcion, rubro_id) VALUES (1, 'ARMADO', 1)")
        Sql("INSERT INTO trabajo_precio (id, trabajo_id, observacion) VALUES (1, 1, 'ARMADO DE MESA')")
        Sql("UPDATE factura_linea SET producto_id = 1 WHERE factura_id = @p0", Factura(#2019-05-10 10:00:00#, "VENTA", "MESA", 2, 100))
        Sql("UPDATE factura_linea SET trabajo_precio_id = 1 WHERE factura_id = @p0", Factura(#2019-05-10 11:00:00#, "VENTA", "ARMADO", 1, 30))
        Sql("UPDATE factura_linea SET producto_id = 3 WHERE factura_id = @p0", Factura(#2019-05-10 12:00:00#, "VENTA", "SILLA", 1, 50, usuario:=2))
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' Products and jobs sold, of every seller (the combo's first item), or of the session's user only.
    <Fact>
    Public Sub VentasProductoTrabajosProductosYTrabajosDelPeriodo()
        Productos()
        Dim Listado = Listar("VentasProductoTrabajos", #2019-05-01#, #2019-05-31#)
        Assert.Contains("Productos | 1 | CASA CENTRAL | 1 | P1 |  | MESA | 2,0000 | 100,0000 | 200", Listado)
        Assert.Contains("Trabajos | 1 | CASA CENTRAL | 1 | T1 |  | ARMADO DE MESA | 1,0000 | 30,0000 | 30", Listado)
        Assert.Contains("| SILLA |", Listado)
        Assert.DoesNotContain("| SILLA |", Listar("VentasProductoTrabajosUsu", #2019-05-01#, #2019-05-31#))
    End Sub

    ' A returned table subtracts its discounted amount, in the original calculation and in the optimized one.
    <Fact>
    Public Sub VentasProductoTrabajosDevolucionResta()
        Productos()
        Sql("UPDATE factura_linea SET producto_id = 1, bonificacion = 10 WHERE factura_id = @p0", Factura(#2019-05-12 10:00:00#, "NOTA DE CREDITO", "MESA", 1, 100))
        For Each Modo In {"0", "1"}
            Sql("DELETE FROM parametro WHERE nombre = 'REPORTE VENTAS PRODUCTOS TRABAJOS OPTIMIZADO'")
            Sql("INSERT INTO parametro (nombre, valor) VALUES ('REPORTE VENTAS PRODUCTOS TRABAJOS OPTIMIZADO', @p0)", Modo)
            Assert.Contains("| P1 |  | MESA | -1,0000 | 100,0000 | -90,0000 | -90,00 |", Listar("VentasProductoTrabajos", #2019-05-01#, #2019-05-31#))
        Next
    End Sub

    ' A manufactured product's sale lists its recipe's ingredients; a product without a recipe adds nothing.
    <Fact>
    Public Sub VentasProductosFabricadosListaLosIngredientes()
        Productos()
        Dim Listado = Listar("VentasProductosFabricados", #2019-05-01#, #2019-05-31#)
        Assert.Contains(" - MESA | 2,0000 |  - MADERA | 6", Listado)
        Assert.DoesNotContain("SILLA", Listado)
    End Sub

    ''' <summary>A cash account 11110000 of the EFECTIVO form and a bank account 11120001, with a sale's entry in each.</summary>
    Private Shared Sub Fondos()
        Clientes()
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11110000, 0, 'CAJA'), (11120001, 0, 'BANCO NACION CTA CTE')")
        FormaPago()
        Sql("INSERT INTO proceso_cat (id, descripcion) VALUES (1, 'VENTA'), (2, 'TRANSFERENCIA CAJA')")
        Sql("INSERT INTO banco_sucursal (id, nombre) VALUES (1, 'NACION CENTRO')")
        Sql("INSERT INTO banco_sucursal_cuenta (id, banco_sucursal_id, descripcion, nro_cuenta, cuenta_id) VALUES (1, 1, 'CUENTA', '123', 11120001)")
        Sql("INSERT INTO proceso (id, proceso_cat_id, sucursal_id, usuario_id, fechahora) VALUES (9920, 1, 1, 1, '2019-05-10'), (9921, 1, 1, 1, '2019-06-10')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento) VALUES (9920, 11110000, 1, 250, 0, '2019-05-10'), (9920, 11120001, 1, 300, 0, '2019-05-10'), (9921, 11110000, 1, 0, 40, '2019-06-10')")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' "SI" lists the deposit the bank reconciled (banco_conciliacion), "NO" the one it has not.
    <Fact>
    Public Sub BancosMovimientosDeLasCuentasBancarias()
        Fondos()
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento) VALUES (9920, 11120001, 1, 120, 0, '2019-05-20')")
        Sql("INSERT INTO banco_conciliacion (libro_diario_id, banco_conciliado) SELECT id, '2019-05-15' FROM libro_diario WHERE debe = 300")
        Dim Listado = Listar("Bancos", #2019-05-01#, #2019-06-30#)
        Assert.Contains("| 11120001 | 11120001 | 1 | 0 | 10/5/2019 12:00:00 a. m. | 0 | 1 | NACION CENTRO CUENTA 123 | VENTA | 300,0000 | 0,0000 |", Listado)
        Assert.DoesNotContain("250", Listado)
        Assert.DoesNotContain("120,0000", Listado)
        Listado = Listar("Bancos", #2019-05-01#, #2019-06-30#, Sub(f) CType(Control(f, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of ComboBox).Single(Function(c) c.Items.Contains("SI")).SelectedIndex = 1)
        Assert.Contains("| VENTA | 120,0000 | 0,0000 |", Listado)
        Assert.DoesNotContain("300,0000", Listado)
    End Sub

    <Fact>
    Public Sub FlujoFondosIngresosYEgresosDeCaja()
        Fondos()
        Dim Listado = Listar("FlujoFondos", #2019-05-01#, #2019-06-30#)
        Assert.Contains("INGRESOS | ", Listado)
        Assert.Contains("| 11110000 | 250,0000 | 0,0000 | 9920 | 1 | False | 0 | 0 |  | CAJA | VENTA", Listado)
        Assert.Contains("| 11110000 | 0,0000 | 40,0000 | 9921 | 1 | False | 0 | 0 |  | CAJA | VENTA", Listado)
    End Sub

    <Fact>
    Public Sub PresupuestoProyectadoSaldoPorMesAcumulado()
        Fondos()
        Dim Listado = Listar("PresupuestoProyectado", #2019-05-01#, #2019-06-30#)
        Assert.Contains("2019-05 | 250,0000000000 | 0,0000000000 | 250,0000000000 | 250,0000000000", Listado)
        Assert.Contains("2019-06 | 0,0000000000 | 40,0000000000 | -40,0000000000 | 210,0000000000", Listado)
    End Sub

End Class
