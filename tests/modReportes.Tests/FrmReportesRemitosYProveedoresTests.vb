Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.RemitosYProveedores as the start runs them: the form opened with the report's name (its setup
''' phase), the filters set, Aceptar, then the data and listing its viewer shows. Rows in March 2024.
''' </summary>
Public Class FrmReportesRemitosYProveedoresTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The entities 9701 (PROVEEDOR SA, a supplier of Buenos Aires) and 9702 (PEREZ ANA, a client).</summary>
    Private Shared Sub Datos()
        ' The session must be started before any insert, because Sql takes its connection from it.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Provinces 1 and 2 let the retention test tell the branch's province (BUENOS AIRES,
        ' through LUJAN) from CORDOBA.
        Sql("INSERT INTO provincia (id, nombre) VALUES (1, 'BUENOS AIRES'), (2, 'CORDOBA')")
        Sql("INSERT INTO localidad (id, nombre, provincia_id) VALUES (1, 'LUJAN', 1), (2, 'RIO CUARTO', 2)")
        ' The supplier's nombre is empty, so listings show the apellido PROVEEDOR SA alone. The
        ' client appears as PEREZ ANA or "PEREZ, ANA", depending on the report.
        Sql("INSERT INTO entidad (id, apellido, nombre, localidad_id) VALUES (9701, 'PROVEEDOR SA', '', 1), (9702, 'PEREZ', 'ANA', 1)")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (9701, 9701, 'PROVEEDOR SA')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (9702)")
        ' These are the supplier and client current-account payment forms. Their accounts are
        ' 21110000 and 11300000, the same ones the Asiento calls below post to.
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9701, 'CTA CTE PROV', 'CTA CTE', 'PROVEEDOR', 21110000), (9702, 'CTA CTE', 'CTA CTE', 'CLIENTE', 11300000)")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (21100000, 0, 'PROVEEDORES'), (21110000, 21100000, 'PROVEEDORES CTA CTE'), (11300000, 0, 'DEUDORES')")
        ' Process 9701 is dated inside the period on 5 March and 9702 on 20 March. Asiento and
        ' Factura refer to them by id.
        Sql("INSERT INTO proceso (id, fechahora, fecha_operacion, comprobante) VALUES (9701, '2024-03-05', '2024-03-05', 'FC A 1'), (9702, '2024-03-20', '2024-03-20', 'OP 1')")
        ' This gives branch 1 the locality LUJAN (province 1). The retention report filters on
        ' that province.
        Sql("UPDATE sucursal SET localidad_id = 1 WHERE id = 1")
        ' The session is started again once the rows exist, so whatever it loads on starting sees
        ' branch 1 with its locality.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The enumerations are rebuilt after the inserts, so reports reading them see the new
        ' rows.
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    Private Shared Sub Asiento(entidad_id As Integer, cuenta_id As Integer, proceso_id As Integer, debe As Decimal, haber As Decimal, vencimiento As Date, Optional conciliado As Boolean = True)
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado) VALUES (@p0, @p1, @p2, 1, @p3, @p4, @p5, @p6)",
            proceso_id, cuenta_id, entidad_id, debe, haber, vencimiento, conciliado)
    End Sub

    ''' <summary>An invoice of the entity with one line of cantidad x precio.</summary>
    Private Shared Sub Factura(entidad_id As Integer, fecha As Date, tipo As String, nro As String, cantidad As Decimal, precio As Decimal, Optional proceso_id As Integer = 0, Optional proveedor_id As Integer = 0)
        ' The letter is always 'A' and the row is always reconciled. The kind passed as tipo goes
        ' to tipo_factura. The returned id ties the single line below to this invoice.
        Dim id = Sql("INSERT INTO factura (entidad_id, proveedor_id, proceso_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (@p0, @p1, @p2, 1, 1, @p3, @p4, 'A', @p5, 1)",
                     entidad_id, proveedor_id, proceso_id, fecha, tipo, nro)
        ' With one line the invoice total is cantidad x precio. For example, 2 x 150 gives the
        ' 300,00 expected for 0001-1.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, 'ITEM', @p1, @p2)", id, cantidad, precio)
    End Sub

    ''' <summary>
    ''' The filter controls live in Panel1 of the split container spcIzq, and tests look them up
    ''' there by control name.
    ''' </summary>
    Private Shared Function Panel(Frm As Form) As Control.ControlCollection
        Return CType(Control(Frm, "spcIzq"), SplitContainer).Panel1.Controls
    End Function

    ''' <summary>
    ''' The default period is all of March 2024, so the April rows in the tests fall outside it.
    ''' </summary>
    Private Shared Function Abrir(Nombre As String, Optional Desde As Date = #2024-03-01#, Optional Hasta As Date = #2024-03-31#) As FrmReportes
        Return Formulario.Abrir(Nombre, Desde, Hasta)
    End Function

    ''' <summary>The listing of the report named Nombre, run on March 2024 with the filters Filtros sets.</summary>
    Private Shared Function Listar(Nombre As String, Optional Filtros As Action(Of Control.ControlCollection) = Nothing) As String
        ' The steps run in order: open with the period, let Filtros change the filter controls,
        ' press Aceptar, read the viewer's listing, close. Nothing in Filtros skips the filter
        ' step.
        Dim Frm = Abrir(Nombre)
        Filtros?.Invoke(Panel(Frm))
        Pulsar(Frm)
        Dim Texto = Listado(Frm)
        Frm.Close()
        Return Texto
    End Function

    <Fact>
    Public Sub Proveedores_ListaLosProveedores()
        Datos()
        ' Columns that have no data are empty between the pipes. The province and locality come
        ' from locality 1.
        Assert.Contains("9701 |  | PROVEEDOR SA |  |  |  | BUENOS AIRES | LUJAN |", Listar("Proveedores"))
    End Sub

    ' The balance before the period is the opening one; what moves in it adds to it.
    <Fact>
    Public Sub Acreedores_SaldoAnteriorYMovimientosDelPeriodo()
        ' Trace: the 1000 haber posted in February forms the opening balance. March adds 500 haber
        ' and 200 debe, so the period columns read debe 200 and haber 500.
        Datos()
        Asiento(9701, 21110000, 9701, 0, 1000, #2024-02-10#)
        Asiento(9701, 21110000, 9701, 0, 500, #2024-03-05#)
        Asiento(9701, 21110000, 9702, 200, 0, #2024-03-20#)
        Dim Listado = Listar("Acreedores")
        Assert.Contains("| PROVEEDOR SA |", Listado)
        Assert.Matches("\| 200,0+ \| 500,0+ \|", Listado)
    End Sub

    <Fact>
    Public Sub CuentasAPagarProveedor_SaldoPorProveedor()
        Datos()
        ' 800 haber and 300 debe fall in March, giving the balance 800 - 300 = 500. The 99 haber
        ' posted in April is outside the period and does not appear.
        Asiento(9701, 21110000, 9701, 0, 800, #2024-03-05#)
        Asiento(9701, 21110000, 9702, 300, 0, #2024-03-20#)
        Asiento(9701, 21110000, 9702, 0, 99, #2024-04-20#)
        Assert.Contains("PROVEEDOR SA | 800,0000 | 300,0000 | 500,0000", Listar("CuentasAPagarProveedor"))
    End Sub

    <Fact>
    Public Sub CuentasAPagar_DeudaDeCadaProveedor()
        Datos()
        ' The only row posts 800 to haber. The listing shows it as -800, so a supplier debt is
        ' shown with a negative sign.
        Asiento(9701, 21110000, 9701, 0, 800, #2024-03-05#)
        Dim Listado = Listar("CuentasAPagar")
        Assert.Contains("[ctbPresupuesto]", Listado)
        Assert.Matches("1 \| 1 \| 9701 \| 9701 \| \d+ \|  \| -800,0000 \|", Listado)
    End Sub

    ' The supplier of a benefit order is paid the haber; the partner what that is of the order's capital.
    <Fact>
    Public Sub CuentasAPagarComisiones_OrdenesQueVencenEnElPeriodo()
        Datos()
        ' This is a child account of PROVEEDORES (21100000). The order's debt is posted to it.
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (21110001, 21100000, 'DEUDA ORDEN BENEFICIO')")
        ' The benefit order is made to client 9702 for 1 x 1000, on process 9701 with supplier
        ' 9701. The 800 haber on the same process is the supplier's part.
        Factura(9702, #2024-03-05#, "ORDEN BENEFICIO", "1", 1, 1000, 9701, 9701)
        Asiento(9701, 21110001, 9701, 0, 800, #2024-03-15#)
        Dim Listado = Listar("CuentasAPagarComisiones")
        Assert.Contains("| PROVEEDOR SA | 1 | 1000,00 | 800,00 |", Listado)
    End Sub

    <Fact>
    Public Sub CuentasAPagarComisiones_DesdeDespuesDeHastaAvisa()
        Datos()
        ' The dates are reversed, Desde on 31 March and Hasta on 1 March. The report must refuse
        ' them before building anything, so no report is loaded.
        Dim Frm = Abrir("CuentasAPagarComisiones", #2024-03-31#, #2024-03-01#)
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Pulsar(Frm))
        Assert.Null(Reporte(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ReporteComprobantesProveedores_FacturasDeLosTiposElegidos()
        Datos()
        ' Only 0001-1 passes both filters. 0001-2 is dropped by its type and 0001-3 by its April
        ' date.
        Factura(9701, #2024-03-05#, "COMPRA", "0001-1", 2, 150)
        Factura(9701, #2024-03-06#, "NC COMPRA", "0001-2", 1, 40)
        Factura(9701, #2024-04-06#, "COMPRA", "0001-3", 1, 99)
        Dim Listado = Listar("ReporteComprobantesProveedores",
                             Sub(c)
                                 ' Every node is set, not only checked, so only the COMPRA tag
                                 ' stays ticked whatever the form ticked by default.
                                 For Each n As TreeNode In CType(c("trvTiposFactura"), TreeView).Nodes
                                     n.Checked = CStr(n.Tag) = "COMPRA"
                                 Next
                             End Sub)
        Assert.Contains("| COMPRA | A 0001-1 | PROVEEDOR SA | 300,00", Listado)
        Assert.DoesNotContain("0001-2", Listado)
        Assert.DoesNotContain("0001-3", Listado)
    End Sub

    <Fact>
    Public Sub ReporteRetenciones_RetencionesDeLaProvinciaDeLaSucursal()
        Datos()
        ' Entity 9703 lives in RIO CUARTO, province CORDOBA. Its order 12 and retention R-2 must
        ' be left out, because only the branch's province is ticked.
        Sql("INSERT INTO entidad (id, apellido, localidad_id) VALUES (9703, 'CORDOBES SRL', 2)")
        Sql("INSERT INTO retencion (id, nombre) VALUES (9701, 'IIBB')")
        Sql("INSERT INTO orden_pago (id, nro_orden, entidad_id, fechahora) VALUES (9701, 11, 9701, '2024-03-10'), (9702, 12, 9703, '2024-03-11')")
        Sql("INSERT INTO orden_pago_retencion (orden_pago_id, retencion_id, nro_retencion, importe_retenido) VALUES (9701, 9701, 'R-1', 25), (9702, 9701, 'R-2', 30)")
        Dim Listado = Listar("ReporteRetenciones")
        Assert.Contains("| 11 | PROVEEDOR SA | BUENOS AIRES | IIBB | R-1 | 25,0000", Listado)
        Assert.DoesNotContain("R-2", Listado)
    End Sub

    <Fact>
    Public Sub ReporteRetenciones_SinProvinciaPideElegirUna()
        Datos()
        Dim Frm = Abrir("ReporteRetenciones")
        ' Every province is unticked, so Aceptar has no province to filter by and must answer with
        ' the message.
        Dim Provincias = CType(Panel(Frm)("cbxProvincia1"), CheckedListBox)
        For i = 0 To Provincias.Items.Count - 1
            Provincias.SetItemChecked(i, False)
        Next
        Assert.Equal({"Debe seleccionar una o varias provincias"}, Pulsar(Frm))
        Frm.Close()
    End Sub

    ' Remitos of the supplier that no invoice took.
    <Fact>
    Public Sub ReporteRemitosPendientes_RemitosSinFactura()
        Datos()
        ' R-0001 has factura_id 0, so it is pending. R-0002 points to invoice 5 and is excluded.
        Sql("INSERT INTO remito (id, num_remito, fechahora, entidad_origen_id, factura_id) VALUES (9701, 'R-0001', '2024-03-02', 9701, 0), (9702, 'R-0002', '2024-03-03', 9701, 5)")
        ' The two lines add 4 + 6 = 10 units for R-0001.
        Sql("INSERT INTO remito_linea (remito_id, cantidad) VALUES (9701, 4), (9701, 6)")
        Dim Listado = Listar("ReporteRemitosPendientes")
        Assert.Contains("| R-0001 | PROVEEDOR SA | 10,000", Listado)
        Assert.DoesNotContain("R-0002", Listado)
    End Sub

    <Fact>
    Public Sub ReportePagosPendientes_LoQueFaltaPagarDeCadaComprobante()
        Datos()
        ' This purchase of 1000 is tied to process 9701. The payment below covers 600 of the 1000
        ' due.
        Factura(9701, #2024-03-05#, "COMPRA", "0001-7", 1, 1000, 9701)
        Sql("INSERT INTO orden_pago (id, nro_orden, entidad_id, fechahora) VALUES (9701, 11, 9701, '2024-03-10')")
        Sql("INSERT INTO pago_prov (id, orden_pago_id, importe, detalle) VALUES (9701, 9701, 600, 'TRANSFERENCIA')")
        ' The process here is the one the invoice above was given, which links the payment to that
        ' invoice.
        Sql("INSERT INTO pago_prov_proceso (pago_prov_id, orden_pago_id, proc_id, apagar, monto_pagado) VALUES (9701, 9701, 9701, 1000, 600)")
        Dim Listado = Listar("ReportePagosPendientes")
        Assert.Contains("9701 | PROVEEDOR SA | 5/3/2024", Listado)
        Assert.Contains("| $600,0000 | A 0001-7 | TRANSFERENCIA | 600,0000 | 1000,0000 |", Listado)
    End Sub

    Private Shared Sub Ventas()
        ' Traced per client in the period: PEREZ ANA has 100 + 2x100 = 300 in sales, less a 50
        ' credit note. GOMEZ LUIS has 120. His 999 in April is outside the period.
        Datos()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9703, 'GOMEZ', 'LUIS')")
        Sql("INSERT INTO cliente_categoria (id, categoria) VALUES (9701, 'MAYORISTA')")
        Sql("INSERT INTO cliente_cliente_cat (entidad_id, cliente_categoria_id) VALUES (9702, 9701)")
        Factura(9702, #2024-03-02#, "VENTA", "1", 1, 100)
        Factura(9702, #2024-03-12#, "VENTA", "2", 2, 100)
        Factura(9702, #2024-03-13#, "NOTA DE CREDITO", "3", 1, 50)
        Factura(9703, #2024-03-20#, "VENTA", "4", 1, 120)
        Factura(9703, #2024-04-20#, "VENTA", "5", 1, 999)
    End Sub

    <Fact>
    Public Sub RankingVtaCliente_ClientesPorLoQueCompraronNotasDeCreditoRestando()
        Ventas()
        Dim Listado = Listar("RankingVtaCliente")
        ' Both sides are brought to CRLF. A lone LF becomes CRLF, and the doubled CR a CRLF would
        ' then get collapses back, so the check holds whichever line ending the listing uses.
        Assert.Contains("PEREZ ANA | 3 | 250,00" & vbCrLf & "    GOMEZ LUIS | 1 | 120,00", Listado.Replace(vbLf, vbCrLf).Replace(vbCr & vbCr, vbCr))
    End Sub

    <Fact>
    Public Sub EstadisticasCompraClientes_ComprasFrecuenciaYCategoria()
        Ventas()
        ' Only the two sales count here, with 300 in total and an average of 150 each. The last
        ' purchase is on 12 March.
        Assert.Contains("PEREZ ANA | MAYORISTA | 2 | 300,00 | 150,000000 | 12/3/2024 12:00:00 a. m. | 15,5000", Listar("EstadisticasCompraClientes"))
    End Sub

    <Fact>
    Public Sub ClientesDeudores_SaldoDeCuentaCorrienteQueVenceEnElPeriodo()
        Datos()
        ' 700 debe and 200 haber fall due in March, giving the balance 500. The 900 due in April
        ' is left out.
        Asiento(9702, 11300000, 9701, 700, 0, #2024-03-10#)
        Asiento(9702, 11300000, 9702, 0, 200, #2024-03-20#)
        Asiento(9702, 11300000, 9702, 900, 0, #2024-04-20#)
        Assert.Contains("PEREZ ANA | 700,0000 | 200,0000 | 500,0000", Listar("ClientesDeudores"))
    End Sub

    ' A branch of a client that bought before the period and not in it.
    <Fact>
    Public Sub ClientesQueNoCompraron_SucursalesSinComprasEnElPeriodo()
        Datos()
        Sql("INSERT INTO zona (id, nombre, usuario_id) VALUES (9701, 'NORTE', 1)")
        Sql("INSERT INTO cliente_sucursal (id, cliente_id, nombre, zona_id) VALUES (9701, 9702, 'LOCAL', 9701)")
        ' The invoice date comes from ClsMain.FechaHoy, and the expected text is formatted from
        ' the same value, so the test does not depend on the day it runs.
        Dim id = Sql("INSERT INTO factura (entidad_id, cliente_sucursal_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (9702, 9701, 1, @p0, 'VENTA', 'B', '9')", ClsMain.FechaHoy.AddMonths(-6))
        Dim Listado = Listar("ClientesQueNoCompraron", Nothing)
        Assert.Contains("1 | ADMINISTRADOR | 9701 | NORTE | 9701 | 0 | 0 | PEREZ, ANA | LOCAL | " & ClsMain.FechaHoy.AddMonths(-6).ToString("d/M/yyyy"), Listado)
    End Sub

    ' The client ranking by rubro: the checked rubro's lines of the period, from any amount up.
    <Fact>
    Public Sub RankingVentasRubroCliente_LineasDelRubroPorCliente()
        Datos()
        Sql("UPDATE usuario SET superusuario = 0")
        Sql("INSERT INTO rubro (id, descripcion) VALUES (9701, 'ALMACEN'), (9702, 'BAZAR')")
        Sql("INSERT INTO producto (id, descripcion, rubro_id) VALUES (9701, 'YERBA', 9701), (9702, 'TAZA', 9702)")
        Sql("INSERT INTO producto_stk (id, producto_id) VALUES (9701, 9701), (9702, 9702)")
        ' Each entry holds the product, the stock unit, the quantity and the price. YERBA
        ' (ALMACEN) sells 3 x 100 = 300 and TAZA (BAZAR) sells 1 x 50, each on its own invoice.
        For Each L In {({9701, 9701, 3, 100}), ({9702, 9702, 1, 50})}
            Dim id = Sql("INSERT INTO factura (entidad_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (9702, 1, 1, '2024-03-10', 'VENTA', 'B', '1', 1)")
            Sql("INSERT INTO factura_linea (factura_id, producto_id, producto_stk_id, cantidad, precio) VALUES (@p0, @p1, @p2, @p3, @p4)", id, L(0), L(1), L(2), L(3))
        Next
        ' This is rebuilt after the rubros and products exist, as in Datos.
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Filtros = Sub(c As Control.ControlCollection)
                          ' A minimum amount of 0 lets any client's total through.
                          CType(c("txtNUMERO1"), TextBox).Text = "0"
                          Dim Rubros = CType(c("clbCheckedListBox1"), CheckedListBox)
                          For i = 0 To Rubros.Items.Count - 1
                              ' Items are matched on their valor, so only ALMACEN stays ticked.
                              ' This keeps the BAZAR line out.
                              Rubros.SetItemChecked(i, CType(Rubros.Items(i), modFunciones.FuncUtiles.datoCadena).valor = "ALMACEN")
                          Next
                      End Sub
        Dim Clientes = Abrir("RankingVentasRubroCliente")
        Filtros(Panel(Clientes))
        Pulsar(Clientes)
        Dim Texto = Listado(Clientes)
        ' Only YERBA's line counts, so the client's rubro total is 3 x 100 = 300.
        Assert.Contains("9701 | RUBRO | 300,00", Texto)
        Assert.DoesNotContain("BAZAR", Texto)
        ' The sellers' ranking run meanwhile: the clients' one, shown again, still keys its rows by client.
        Dim Vendedores = Abrir("RankingVentasRubroVendedor")
        Filtros(Panel(Vendedores))
        Pulsar(Vendedores)
        Vendedores.Close()
        Pulsar(Clientes, "btnVistaPrevia")
        Assert.Contains("| ADMINISTRADOR | 9702 | PEREZ, ANA |", Listado(Clientes))
        ' Its share cells divide by the client's total.
        Assert.Equal(300D, rptRankingVtaClienteRubro.TotalImporteFila(9702))
        Clientes.Close()
    End Sub

    ''' <summary>Deposit 9701 of branch 1 in charge of the user 1, its owner, with two units in stock and one sold; deposit 9702 with one unit.</summary>
    Private Shared Sub Deposito()
        Datos()
        ' This document number is the one the recipient text must show as DNI.
        Sql("UPDATE entidad SET nro_documento = 20123456, cuil = '20-20123456-3' WHERE id = 1")
        Sql("INSERT INTO sector (id, nombre, sucursal_id) VALUES (9701, 'VENTAS', 1)")
        ' Deposit 9701 is in the charge of user 1, and entity 1 owns it. Deposit 9702 has user 0
        ' and no owner.
        Sql("INSERT INTO deposito (id, nombre, sector_id, usuario_id) VALUES (9701, 'MOVIL 1', 9701, 1), (9702, 'MOVIL 2', 9701, 0)")
        Sql("INSERT INTO deposito_entidad (deposito_id, entidad_id, es_propietario) VALUES (9701, 1, 1)")
        Sql("INSERT INTO rubro (id, descripcion) VALUES (9701, 'ALMACEN')")
        Sql("INSERT INTO producto (id, cod_bar, descripcion, rubro_id) VALUES (9701, '779001', 'YERBA', 9701)")
        ' Traced through the movements below: units 9701 and 9702 enter deposit 9701, and 9703
        ' enters 9702. Unit 9704 enters 9701 and leaves it through a sale on 2 March, so deposit
        ' 9701 holds 2 units and 9702 holds 1.
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad, vendido) VALUES (9701, 9701, 1, 0), (9702, 9701, 1, 0), (9703, 9701, 1, 0), (9704, 9701, 1, 1)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (9701, 'COMPRA', 'INGRESO'), (9702, 'VENTA', 'EGRESO')")
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES ('2024-03-01', 9701, 9701, 9701), ('2024-03-01', 9702, 9701, 9701), ('2024-03-01', 9703, 9702, 9701), ('2024-03-01', 9704, 9701, 9701), ('2024-03-02', 9704, 9701, 9702)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' The recipient is the deposit's owner; the remito lists its stock.
    <Fact>
    Public Sub RemitoDistrBelvitix_StockDelDepositoParaElVendedor()
        Deposito()
        Dim Frm = Abrir("RemitoDistrBelvitix")
        Dim Destinatario = CType(Panel(Frm)("txtTEXTO1"), TextBox)
        ' The recipient text is filled in as the form opens, before Aceptar, from the deposit's
        ' owner.
        Assert.StartsWith("Vendedor: ADMINISTRADOR", Destinatario.Text)
        Assert.Contains("DNI: 20123456", Destinatario.Text)
        Pulsar(Frm)
        Dim Texto = Listado(Frm)
        ' The two units left in deposit 9701 are summed to 2,000. Sold unit 9704 does not count.
        Assert.Contains("9701 | 0 | 0 | 2,000 | 779001 | 9701 | ALMACEN |", Texto)
        Assert.Contains("Vendedor: ADMINISTRADOR", Texto)
        Frm.Close()
    End Sub

    ' With no deposit the form still opens, and Aceptar loads no remito.
    <Fact>
    Public Sub RemitoDistrBelvitix_SinDepositosAbreSinRemito()
        Datos()
        Dim Frm = Abrir("RemitoDistrBelvitix")
        ' With no deposit, Aceptar shows no message and still loads no report.
        Assert.Empty(Pulsar(Frm))
        Assert.Null(Reporte(Frm))
        Frm.Close()
    End Sub

    ' Asked for grouped or detailed, Detallado lists each unit in stock, Agrupado their sum by product; Cancel gives no report.
    <Fact>
    Public Sub RemitoDepositoAgrupadoDetallado_PreguntaComoImprimir()
        Deposito()
        Dim Frm = Abrir("RemitoDepositoAgrupadoDetallado")
        Dim Respuesta = DialogResult.Cancel
        ' Answers only the confirmation form, closing it with the current Respuesta. Respuesta is
        ' captured, so changing it changes the answer at the next Pulsar. Other forms are left
        ' alone.
        Dim Responder = Function(f As Form)
                            If TypeOf f IsNot modFunciones.FrmConfirmar Then Return False
                            f.DialogResult = Respuesta
                            Return True
                        End Function
        ' Cancel stops the report, so the viewer stays empty.
        Pulsar(Frm, Atender:=Responder)
        Assert.Null(Reporte(Frm))
        ' No gives the detailed listing, with one row for each of stock units 9701 and 9702 at
        ' 1,000 each.
        Respuesta = DialogResult.No
        Pulsar(Frm, Atender:=Responder)
        Dim Texto = Listado(Frm)
        Assert.Contains("9701 | 0 | 0 | 1,000 | 779001 | 9701 | YERBA | True | True |", Texto)
        Assert.Contains("9702 | 0 | 0 | 1,000 | 779001 | 9702 | YERBA | True | True |", Texto)
        ' Yes gives the grouped listing, with the deposit's two units summed to 2,000 in one row.
        Respuesta = DialogResult.Yes
        Pulsar(Frm, Atender:=Responder)
        Assert.Contains("9701 | 0 | 0 | 2,000 | 779001 | 9701 | YERBA | True | False |", Listado(Frm))
        Frm.Close()
    End Sub

End Class
