Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The documents of receipts, payments, cash and purchases, as other modules print them: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class DocumentosPagosYComprasTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    Private Shared Function Cargar(Of T As New)(Tabla As String, Id As Integer) As T
        Return Mapeo.PorId(Of T)(ClsVariablesSesion.Instancia.getConn, Tabla, Id)
    End Function

    Private Shared Function Listar(Rpt As Telerik.Reporting.Report) As String
        Return ReportProcessor.Listar(Rpt)
    End Function

    ''' <summary>The session on branch 1, whose entity and town are set, with the peso (currency 1).</summary>
    Private Shared Sub Sesion()
        Dim Pais = Sql("INSERT INTO pais (nombre) VALUES ('ARGENTINA')")
        Dim Provincia = Sql("INSERT INTO provincia (nombre, pais_id) VALUES ('SALTA', @p0)", Pais)
        Dim Localidad = Sql("INSERT INTO localidad (nombre, provincia_id) VALUES ('ORAN', @p0)", Provincia)
        Dim Ent = Sql("INSERT INTO entidad (apellido, domicilio, localidad_id, cuil) VALUES ('CASA CENTRAL', 'BELGRANO 1', @p0, '30-70000000-1')", Localidad)
        Sql("UPDATE sucursal SET entidad_id = @p0, localidad_id = @p1 WHERE id = 1", Ent, Localidad)
        Sql("INSERT INTO moneda (id, nombre, simbolo, cotizacion) VALUES (1, 'PESOS', '$', 1)")
        ClsEnumerados.Instancia = New ClsEnumerados
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
    End Sub

    ''' <summary>A supplier (entity and proveedor) named Razon; returns its entity id.</summary>
    Private Shared Function Proveedor(Razon As String) As Integer
        Dim Ent = Sql("INSERT INTO entidad (apellido, nombre, cuil, domicilio) VALUES ('GOMEZ', 'LUIS', '20-11111111-2', 'MITRE 10')")
        Sql("INSERT INTO proveedor (entidad_id, legajo, razon_social) VALUES (@p0, 'P-7', @p1)", Ent, Razon)
        Return Ent
    End Function

    ''' <summary>
    ''' Payment order 15 to a supplier: a line of 1500, a cash payment of 1000, a cheque payment of 300 (cheque 4455)
    ''' and a withholding GANANCIAS R-1 of 200; one banknote of 100 given out by its operation.
    ''' </summary>
    Private Shared Function OrdenPago(Optional Total As Decimal = 1500) As orden_pago
        Sesion()
        Dim Ent = Proveedor("DISTRIBUIDORA SUR SA")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, comprobante) VALUES (1, 1, 'OP 15')")
        Dim Op = Sql("INSERT INTO orden_pago (nro_orden, proceso_id, entidad_id, sucursal_id, fechahora, total_orden, observaciones) VALUES (15, @p0, @p1, 1, '2024-05-10 10:00', @p2, 'PAGO PARCIAL')", Proceso, Ent, Total)
        Sql("INSERT INTO orden_pago_linea (orden_pago_id, descripcion, importe) VALUES (@p0, 'FC A 0001-00000123', 1500)", Op)
        Dim Efectivo = Sql("INSERT INTO forma_pago (nombre, tipo, aplicable) VALUES ('EFECTIVO', 'EFECTIVO', 'PROVEEDOR')")
        Dim Cheques = Sql("INSERT INTO forma_pago (nombre, tipo, aplicable) VALUES ('CHEQUE PROPIO', 'CHEQUE', 'PROVEEDOR')")
        Sql("INSERT INTO pago_prov (orden_pago_id, proceso_id, forma_pago_id, fecha, importe) VALUES (@p0, @p1, @p2, '2024-05-10', 1000)", Op, Proceso, Efectivo)
        Dim PagoCheque = Sql("INSERT INTO pago_prov (orden_pago_id, proceso_id, forma_pago_id, fecha, importe) VALUES (@p0, @p1, @p2, '2024-05-10', 300)", Op, Proceso, Cheques)
        Dim Cheque = Sql("INSERT INTO cheque (nro_cheque, banco, pertenece, importe, vencimiento) VALUES ('4455', 'BANCO NACION', 'TERCERO', 300, '2024-06-01')")
        Sql("INSERT INTO cheque_movimiento (cheque_id, pago_prov_id) VALUES (@p0, @p1)", Cheque, PagoCheque)
        Dim Ret = Sql("INSERT INTO retencion (nombre) VALUES ('GANANCIAS')")
        Sql("INSERT INTO orden_pago_retencion (orden_pago_id, retencion_id, nro_retencion, importe_retenido) VALUES (@p0, @p1, 'R-1', 200)", Op, Ret)
        Dim Billete = Sql("INSERT INTO billete (moneda_id, denominacion, nro_serie) VALUES (1, 100, 'B0099')")
        Sql("INSERT INTO billete_movimiento (billete_id, proceso_id, tipo) VALUES (@p0, @p1, 'EGRESO')", Billete, Proceso)
        Return Cargar(Of orden_pago)("orden_pago", Op)
    End Function

    ''' <summary>Receipt 31 of client SOSA ANA (legajo C-9) on 2024-05-14: two lines (FC 1 of 600, FC 2 of 400) paid 1000 in cash.</summary>
    Private Shared Function Recibo() As recibo
        Sesion()
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, domicilio) VALUES ('SOSA', 'ANA', 'ROCA 5')")
        Sql("INSERT INTO cliente (entidad_id, legajo) VALUES (@p0, 'C-9')", Cli)
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora) VALUES (1, 1, '2024-05-14 09:30')")
        Dim Rc = Sql("INSERT INTO recibo (nro_recibo, tipo, proceso_id, cliente_id, sucursal_id, usuario_id, fechahora, observaciones) VALUES (31, 'X', @p0, @p1, 1, 1, '2024-05-14', 'CUOTA MAYO')", Proceso, Cli)
        Sql("INSERT INTO recibo_linea (recibo_id, comprobante, importe) VALUES (@p0, 'FC 1', 600), (@p0, 'FC 2', 400)", Rc)
        Dim Efectivo = Sql("INSERT INTO forma_pago (nombre, tipo, aplicable) VALUES ('EFECTIVO', 'EFECTIVO', 'CLIENTE')")
        Sql("INSERT INTO pago (proceso_id, recibo_id, forma_pago_id, importe) VALUES (@p0, @p1, @p2, 1000)", Proceso, Rc, Efectivo)
        Return Cargar(Of recibo)("recibo", Rc)
    End Function

    ''' <summary>Invoice FC 0001-00000077 of Cliente (at its address in zone NORTE) with a line billing contract C-100 (holder Cliente, adherent PAZ JUAN); returns the invoice's id.</summary>
    Private Shared Function FacturaConContrato(Cliente As Integer) As Integer
        Dim Adherente = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('PAZ', 'JUAN')")
        Dim Contrato = Sql("INSERT INTO contrato (numero, entidad_id, fecha_inicio, descripcion) VALUES ('C-100', @p0, '2024-01-01', 'PLAN FAMILIAR')", Cliente)
        Sql("INSERT INTO contrato_entidad (contrato_id, entidad_id) VALUES (@p0, @p1), (@p0, @p2)", Contrato, Cliente, Adherente)
        Dim Zona = Sql("INSERT INTO zona (nombre) VALUES ('NORTE')")
        Dim Domicilio = Sql("INSERT INTO cliente_sucursal (cliente_id, nombre, zona_id) VALUES (@p0, 'CASA', @p1)", Cliente, Zona)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, cliente_sucursal_id, sucursal_id, usuario_id, fecha, nro_factura) VALUES (@p0, @p1, 1, 1, '2024-05-01', '0001-00000077')", Cliente, Domicilio)
        Sql("INSERT INTO factura_linea (factura_id, contrato_id, descripcion, cantidad, precio) VALUES (@p0, @p1, 'CUOTA SERVICIO', 1, 600)", Fc, Contrato)
        Return Fc
    End Function

    ' The payment order: number, supplier, the lines it pays, payments and withholdings, and the total in words; with a
    ' second withholding of 20025, the total of 21525 in words.
    <Fact>
    Public Sub OrdenPagoProveedor()
        Dim Rpt As New rptOrdenPagoProveedor(ClsVariablesSesion.Instancia)
        Dim Orden = OrdenPago()
        Rpt.CargarDatos(Orden)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtComprobante: Número: 00000015", Listado)
        Assert.Contains("Proveedor: GOMEZ, LUIS (DISTRIBUIDORA SUR SA)", Listado)
        Assert.Contains("FC A 0001-00000123", Listado)
        Assert.Contains("RETENCION GANANCIAS R-1 | 200", Listado)
        Assert.Contains("(mil quinientos)", Listado)
        Sql("INSERT INTO orden_pago_retencion (orden_pago_id, retencion_id, nro_retencion, importe_retenido) SELECT orden_pago_id, retencion_id, 'R-2', 20025 FROM orden_pago_retencion WHERE orden_pago_id = @p0", Orden.id)
        Rpt = New rptOrdenPagoProveedor(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of orden_pago)("orden_pago", Orden.id))
        Assert.Contains("(veintiún mil quinientos veinticinco)", Listar(Rpt))
    End Sub

    ' The detailed order also shows what stays on the current account when the payments fall short of the order's total;
    ' with a second withholding of 999025, the total of 1000525 in words.
    <Fact>
    Public Sub OrdenPagoProveedorDetallado()
        Dim Rpt As New rptOrdenPagoProveedorDetallado(ClsVariablesSesion.Instancia)
        Dim Orden = OrdenPago(2000)
        Rpt.CargarDatos(Orden)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtCtaCte: En Cta. Cte.  " & String.Format("{0:C2}", 500D), Listado)
        Assert.Contains("EFECTIVO | 1000", Listado)
        Assert.Contains("(mil quinientos)", Listado)
        Sql("INSERT INTO orden_pago_retencion (orden_pago_id, retencion_id, nro_retencion, importe_retenido) SELECT orden_pago_id, retencion_id, 'R-2', 999025 FROM orden_pago_retencion WHERE orden_pago_id = @p0", Orden.id)
        Rpt = New rptOrdenPagoProveedorDetallado(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of orden_pago)("orden_pago", Orden.id))
        Assert.Contains("(un millón quinientos veinticinco)", Listar(Rpt))
    End Sub

    ' The supplier payment embeds its subreports: lines, payments, the cheque, the banknote and the withholding.
    <Fact>
    Public Sub PagoProveedores()
        Dim Rpt As New rptPagoProveedores
        Rpt.ReportePagoProveedores(OrdenPago())
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtRazonSocial: Proveedor: DISTRIBUIDORA SUR SA - Legajo: P-7", Listado)
        Assert.Contains("[rptLstResumen]", Listado)
        Assert.Contains("[rptLstPagos]", Listado)
        Assert.Contains("4455 | BANCO NACION", Listado)
        Assert.Contains("B0099 | 0 | PESOS", Listado)
        Assert.Contains("R-1 | 200", Listado)
        Assert.Contains("txtFecha: Fecha de Pago: " & CStr(#2024-05-10#), Listado)
    End Sub

    ' The banknotes handed over for a supplier payment: who got them and for which order.
    <Fact>
    Public Sub Billetes()
        Dim Op = OrdenPago()
        Dim Rpt As New rptBilletes(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Op.v_lst_Billete, PagoProv:=Op.lst_PagoProv.First)
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtDetalle: Entregué a DISTRIBUIDORA SUR SA en concepto de la orden de pago Nro 15:", Listado)
        Assert.Contains("B0099 | 0 | PESOS", Listado)
    End Sub

    ' The receipt of an expense paid by a payment order: the amount in words, the concept and the order's number.
    <Fact>
    Public Sub ReciboPago()
        Dim Op = OrdenPago()
        Dim Gasto = Sql("INSERT INTO gasto (sucursal_id, fecha, descripcion) VALUES (1, '2024-05-11', 'LIMPIEZA DE OFICINA')")
        Sql("INSERT INTO gasto_linea (gasto_id, descripcion, cantidad, importe) VALUES (@p0, 'SERVICIO', 2, 250)", Gasto)
        Sql("INSERT INTO orden_pago_linea (orden_pago_id, gasto_id, importe) VALUES (@p0, @p1, 500)", Op.id, Gasto)
        Dim Rpt As New rptReciboPago(ClsVariablesSesion.Instancia)
        Rpt.ReportePagoProveedores(Cargar(Of gasto)("gasto", Gasto))
        Dim Listado = Listar(Rpt)
        Assert.Contains("quinientos", Listado)
        Assert.Contains(" en concepto de LIMPIEZA DE OFICINA", Listado)
        Assert.Contains("txtNroPago: 00000015", Listado)
        Assert.Contains("SERVICIO", Listado)
    End Sub

    ' The promissory note of an economic aid, with the receipt of the debts it cancels.
    <Fact>
    Public Sub PagareAsociado()
        Sesion()
        Dim Cli = Sql("INSERT INTO entidad (apellido, nombre, nro_documento, domicilio) VALUES ('SOSA', 'ANA', 30111222, 'ROCA 5')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cli)
        Dim Ayuda = Sql("INSERT INTO ayuda_economica (nro_ayuda_economica, cliente_id, entidad_id, sucursal_id, fecha, neto, tasa_interes) VALUES (77, @p0, @p0, 1, '2024-05-10', 1000, 10)", Cli)
        Sql("INSERT INTO ayuda_cancela (ayuda_economica_id, importe) VALUES (@p0, 300)", Ayuda)
        Dim Rpt As New rptPagareAsociado(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of ayuda_economica)("ayuda_economica", Ayuda))
        Dim Listado = Listar(Rpt)
        Assert.Contains("| 77 | 1100,00 |", Listado)
        Assert.Equal(New Object() {1100D}, Campo(Rpt, Nothing, "Monto"))
        Assert.Contains("| 300,00 |", Listado)
        Assert.Contains("SOSA", Listado)
        Assert.Contains("PAGARÉ", Listado)
    End Sub

    ' The pre-printed currency operation prints the same operation twice on one page.
    <Fact>
    Public Sub PreimpresoOpMonZenriLin()
        Sesion()
        Dim Ent = Sql("INSERT INTO entidad (apellido, nombre, domicilio, cuil) VALUES ('DIAZ', 'EVA', 'SARMIENTO 9', '27-22222222-3')")
        Dim Om = Sql("INSERT INTO operacion_moneda (nro_operacion, entidad_id, fecha, observacion) VALUES (3, @p0, '2024-05-12', 'COMPRA DE ORO')", Ent)
        Dim Rpt As New rptPreimpresoOpMonZenriLin
        Rpt.CargarDatos(Cargar(Of operacion_moneda)("operacion_moneda", Om))
        Dim Listado = Listar(Rpt)
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains("txtCuit: 27-22222222-3")))
        Assert.Contains("COMPRA DE ORO", Listado)
    End Sub

    ' The credit totals: each account's instalment grouped, named by the aid type's accounts, and paid, overdue or to fall due.
    <Fact>
    Public Sub TotalesCreditos()
        Sesion()
        Sql("INSERT INTO ayuda_economica_tipo (nombre, cuenta_interes_id) VALUES ('PERSONAL', 992202)")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        For Each L In {(992201, 1, 100D, 0D, #2024-04-10#), (992201, 1, 0D, 100D, #2024-04-10#), (992202, 1, 20D, 0D, #2024-04-10#), (992201, 2, 100D, 0D, #2024-06-10#)}
            Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, cuota, debe, haber, vencimiento, comprobante) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 'AE 77')", Proceso, L.Item1, L.Item2, L.Item3, L.Item4, L.Item5)
        Next
        Dim Lineas = Mapeo.Consultar(Of libro_diario)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM libro_diario WHERE proceso_id = @p0", Proceso)
        Dim Rpt As New rptTotalesCreditos(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Lineas, #2024-05-01#)
        Dim Listado = Listar(Rpt)
        Assert.Contains("992201 | Capital | AE 77 | 1 |", Listado)
        Assert.Contains("992202 | Interés | AE 77 | 1 |", Listado)
        Assert.Equal(New Object() {"Capital", "Interés", "Capital"}, Campo(Rpt, "ctbTotales", "vCuenta"))
        Assert.Equal(New Object() {"Pagado", "Vencido", "A Vencer"}, Campo(Rpt, "ctbTotales", "tipo"))
        Assert.Equal(New Object() {100D, 20D, 100D, 100D, 0D, 0D}, Campo(Rpt, "ctbTotales", "debe").Concat(Campo(Rpt, "ctbTotales", "haber")))
    End Sub

    ' The purchase invoice: supplier, number, its lines and the total.
    <Fact>
    Public Sub FacturaCompra()
        Sesion()
        Dim Ent = Proveedor("INSUMOS DEL PLATA SRL")
        Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, usuario_id, fecha, nro_factura, observacion) VALUES (@p0, 1, 1, '2024-05-13', '0003-00000456', 'ENTREGA EN DEPOSITO')", Ent)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, 'TORNILLOS X 100', 3, 50)", Fc)
        Dim Rpt As New rptFacturaCompra
        Rpt.CargarDatos(Cargar(Of factura)("factura", Fc))
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtProveedor: INSUMOS DEL PLATA SRL", Listado)
        Assert.Contains("txtNroPresupuesto: 0003-00000456", Listado)
        Assert.Contains("TORNILLOS X 100", Listado)
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 150D), Listado)
        ' Without the discount column the total is still the sum of the lines.
        Sql("UPDATE parametro SET valor = '0' WHERE nombre = 'BONIFICACION EN FACTURA PRUEBA'")
        Rpt = New rptFacturaCompra
        Rpt.CargarDatos(Cargar(Of factura)("factura", Fc))
        Assert.Contains("txtTotal: " & String.Format("{0:C2}", 150D), Listar(Rpt))
    End Sub

    ' The supplier payment prints the payment order twice: values, withholdings, the banknote and the total.
    <Fact>
    Public Sub PagoProv()
        Dim Rpt As New rptPagoProv(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(OrdenPago())
        Dim Listado = Listar(Rpt)
        Assert.Contains("[rptOrdenPagoProvCopia]", Listado)
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains("txtRazonSocial: Proveedor: DISTRIBUIDORA SUR SA - Legajo: P-7")))
        Assert.Contains("PAGO | EFECTIVO | $ | 1000,0000 |", Listado)
        Assert.Contains("RETENCION | GANANCIAS | $ | 200,0000 |", Listado)
        Assert.Contains("B0099 | 100,00 |", Listado)
        Assert.Contains("txtTotal: " & String.Format("{0:c}", 1500D), Listado)
    End Sub

    ' A cash income or expense: its kind as the title, who registered it, the note and the amount.
    <Fact>
    Public Sub RegistroIngresoEgreso()
        Sesion()
        Dim Rpt As New rptRegistroIngresoEgreso
        Rpt.CargarDatos("APORTE DE SOCIO", 2500.456D, "ingreso")
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtTitulo: INGRESO", Listado)
        Assert.Contains("txtUsuarioRegistro: Registró el usuario: ", Listado)
        Assert.Contains("APORTE DE SOCIO | 2500,456", Listado)
        Assert.Contains("txtTotal: 2500,46", Listado)
    End Sub

    ' The ticket receipt: the client, the lines it pays, one total a payment and the amount in words.
    <Fact>
    Public Sub ReciboTicket()
        Dim Rpt As New rptReciboTicket
        Rpt.CargarDatos(Recibo())
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtNombreCliente: Sr/a: SOSA ANA", Listado)
        Assert.Contains("txtHora: HORA: 09:30", Listado)
        Assert.Contains("FC 2", Listado)
        Assert.Contains("| TOTAL EFECTIVO | 1000", Listado)
        Assert.Contains("SON: MIL", Listado)
    End Sub

    ' The point of sale asks for the original and its duplicate: two copies side by side, each with the receipt's text,
    ' lines, payments and the contracts its invoices bill.
    <Fact>
    Public Sub ReciboOriginalDuplicado()
        Dim Rc = Recibo()
        Dim Pv = Sql("INSERT INTO pto_vta (sucursal_id, nro, adicional) VALUES (1, 2, '{""comprobante_recibo"": ""Recibo Original-Duplicado""}')")
        Sql("UPDATE recibo SET pto_vta_id = @p0 WHERE id = @p1", Pv, Rc.id)
        Sql("UPDATE recibo_linea SET factura_id = @p0 WHERE recibo_id = @p1 AND comprobante = 'FC 1'", FacturaConContrato(Rc.cliente_id), Rc.id)
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('DETALLE CONTRATOS EN RECIBO', '1')")
        Dim Rpt As New rptReciboOriginalDuplicado
        Rpt.CargarDatos(Cargar(Of recibo)("recibo", Rc.id), False)
        Dim Listado = Listar(Rpt)
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains("txtCuerpo: Recibí de SOSA, ANA")))
        Assert.Contains("en concepto de CUOTA MAYO.", Listado)
        Assert.Contains("| FC 2 |", Listado)
        Assert.Contains("| EFECTIVO | 1000", Listado)
        Assert.Contains("| C-100 | ", Listado)
        Assert.Contains("PAZ, JUAN", Listado)
    End Sub

    ' A copy asked for with no receipt says that none was found.
    <Fact>
    Public Sub SubReciboCopia_SinRecibo()
        Sesion()
        Dim Rpt As New rptSubReciboCopia
        Assert.Equal({"No se encontró el Recibo."}, Mensajes(Sub() Rpt.CargarDatos(Nothing)))
    End Sub

    ' The detailed receipt: the text, the lines, the payments and the contract as the holder's or an adherent's.
    <Fact>
    Public Sub ReciboDetallado()
        Dim Rc = Recibo()
        Sql("UPDATE recibo_linea SET factura_id = @p0, adicional = '{""saldo_factura"": 150}' WHERE recibo_id = @p1 AND comprobante = 'FC 1'", FacturaConContrato(Rc.cliente_id), Rc.id)
        Sql("UPDATE factura_linea SET servicio_id = @p0 WHERE contrato_id > 0", Sql("INSERT INTO servicio (descripcion) VALUES ('SEPELIO')"))
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('DETALLE CONTRATOS EN RECIBO', '1'), ('DETALLE FACTURAS EN RECIBO', '1')")
        Dim Rpt As New rptReciboDetallado(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of recibo)("recibo", Rc.id))
        Dim Listado = Listar(Rpt)
        Assert.Contains("Recibí de SOSA, ANA", Listado)
        Assert.Contains("| 400,0000", Listado)
        Assert.Contains("| SOSA, ANA | PLAN FAMILIAR | PAZ, JUAN | TITULAR | ", Listado)
        Assert.Equal(New Object() {"C-100"}, Campo(Rpt, "ctbContratos", "numero"))
        Assert.Equal(New Object() {"SEPELIO"}, Campo(Rpt, "ctbContratos", "vServiciosStr"))
        Assert.Equal(New Object() {600D, 400D}, Campo(Rpt, "ctbLineas", "vSubtotal"))
        Assert.Equal(#2024-05-01#, Campo(Rpt, "ctbLineas", "v_FacturaFecha")(0))
        Assert.Equal(New Object() {"EFECTIVO"}, Campo(Rpt, "ctbPagos", "NombreFormaPago"))
        Assert.Equal(New Object() {1000D}, Campo(Rpt, "ctbPagos", "v_importe"))
        Assert.Equal(Rc.lst_Pago.Select(Function(p) CObj(p.forma_pago_id)), Campo(Rpt, "ctbPagos", "forma_pago_id"))
        Assert.Equal(Rc.lst_ReciboLinea.Select(Function(l) CObj(l.id)), Campo(Rpt, "ctbLineas", "remito_linea_id"))
        Assert.Equal(Campo(Rpt, "ctbLineas", "remito_linea_id"), Campo(Rpt, "ctbLineas", "id"))
        Assert.Equal({Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM contrato"), True}, {Campo(Rpt, "ctbContratos", "id")(0), Campo(Rpt, "ctbContratos", "tieneEntidades")(0)})
        Assert.Contains("| CUOTA SERVICIO | 1,0000 | 150,00", Listado)
    End Sub

    ' The collection receipt: the client, the amount in words, the concept and what the invoices paid hold.
    <Fact>
    Public Sub ReciboCobro()
        Dim Rc = Recibo()
        Sql("UPDATE recibo_linea SET factura_id = @p0 WHERE recibo_id = @p1 AND comprobante = 'FC 1'", FacturaConContrato(Rc.cliente_id), Rc.id)
        Dim Rpt As New rptReciboCobro(ClsVariablesSesion.Instancia)
        Rpt.ReportePagoProveedores(Cargar(Of recibo)("recibo", Rc.id))
        Dim Listado = Listar(Rpt)
        Assert.Contains("Recibi de SOSA, ANA  la cantidad de pesos: mil", Listado)
        Assert.Contains("En concepto de: CUOTA MAYO", Listado)
        Assert.Contains("| CUOTA SERVICIO | 600", Listado)
    End Sub

    ' Many receipts on one sheet, after the blank rows asked for: client, contract, amount and collector.
    <Fact>
    Public Sub RecibosMasivosSyribex()
        Dim Rc = Recibo()
        Sql("UPDATE recibo_linea SET factura_id = @p0 WHERE recibo_id = @p1 AND comprobante = 'FC 1'", FacturaConContrato(Rc.cliente_id), Rc.id)
        Dim Rpt As New rptRecibosMasivosSyribex
        Rpt.CargarDatos(New List(Of recibo) From {Cargar(Of recibo)("recibo", Rc.id)}, 2)
        Dim Listado = Listar(Rpt)
        Assert.Contains("SOSA, ANA" & vbNewLine & "ROCA 5", Listado)
        Assert.Contains("| NORTE | C-9 | 31 | ", Listado)
        Assert.Contains("| 1000,00 |", Listado)
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Trim.StartsWith("|  |  |")))
    End Sub

    ' A receipt that pays no invoice has no zone to print: "-".
    <Fact>
    Public Sub RecibosMasivosSyribex_ReciboSinFactura()
        Dim Rpt As New rptRecibosMasivosSyribex
        Rpt.CargarDatos(New List(Of recibo) From {Recibo()}, 0)
        Assert.Contains("| - | C-9 | 31 | ", Listar(Rpt))
    End Sub

    ''' <summary>Purchase order 0042 to INSUMOS DEL PLATA SRL asked by the session's user and authorised by ROJAS, PEDRO: 3 TORNILLOS at 50 and 2 CLAVOS at 12.5; adicional holds the contracting data.</summary>
    Private Shared Function OrdenCompra(Optional Adicional As String = "") As ordencompra
        Sesion()
        Dim Ent = Proveedor("INSUMOS DEL PLATA SRL")
        Dim Prov = CInt(Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM proveedor WHERE entidad_id = @p0", Ent))
        Dim Autoriza = Sql("INSERT INTO entidad (apellido, nombre) VALUES ('ROJAS', 'PEDRO')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (@p0, @p0, 'projas')", Autoriza)
        Dim Oc = Sql("INSERT INTO ordencompra (nro_orden, fecha, proveedor_id, sucursal_id, usuario_id, usuario_auth_id, fechahora_auth, observaciones, adicional) VALUES ('0042', '2024-05-15', @p0, 1, 1, @p1, '2024-05-16', 'URGENTE', @p2)", Prov, Autoriza, Adicional)
        Sql("INSERT INTO ordencompra_linea (ordencompra_id, descripcion, cantidad, importe) VALUES (@p0, 'TORNILLOS', 3, 50), (@p0, 'CLAVOS', 2, 12.5)", Oc)
        Return Cargar(Of ordencompra)("ordencompra", Oc)
    End Function

    ' The purchase order: number, supplier, who asked and authorised it, and its lines.
    <Fact>
    Public Sub OrdenCompraProveedor()
        Dim Rpt As New rptOrdenCompra(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(OrdenCompra())
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtComprobante: 0042", Listado)
        Assert.Contains("txtProveedor: Proveedor: GOMEZ, LUIS (INSUMOS DEL PLATA SRL)", Listado)
        Assert.Contains("| TORNILLOS | 3,000 | 50,0000 |", Listado)
        Assert.Contains("| 150,00 |", Listado)
        Assert.Contains("txtResponsableAutorizo: ROJAS, PEDRO", Listado)
        Assert.Contains("txtObservaciones: URGENTE", Listado)
    End Sub

    ' The ministry's purchase order: contracting data, numbered lines, the total in words and the stamp duty of each stored rate.
    <Fact>
    Public Sub OrdenCompraMinisterio()
        Dim Rpt As New rptOrdenCompraMinisterio(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(OrdenCompra("{""tipo_operacion"": ""CONCURSO DE PRECIOS"", ""nro_concurso"": ""12/2024"", ""alicuotas_sellado"": [10]}"))
        Dim Listado = Listar(Rpt)
        Assert.Contains("Concurso N°: 12/2024", Listado)
        Assert.Contains("1 | 3,000 | TORNILLOS | 50,0000 | 150,00", Listado)
        Assert.Contains("2 | 2,000 | CLAVOS | 12,5000 | 25,00", Listado)
        Assert.Contains("txtTotalLetras: Son pesos: CIENTO SETENTA Y CINCO CON 00/100", Listado)
        Assert.Contains("Sellado del 10 por mil: $ " & String.Format("{0:N2}", 1.75D), Listado)
    End Sub

    ' The closing voucher of a cash session: the declaration with the closing transfer, the summary, the fiscal batch,
    ' the transferred cash and the till float, and the invoices paid by QR with their payment's voucher; then the opening
    ' voucher of the next session.
    <Fact>
    Public Sub ComprobanteCajaCierre()
        Sesion()
        Dim Norte = Sql("INSERT INTO sucursal (empresa_id, nombre, nro) VALUES (1, 'SUCURSAL NORTE', 2)")
        Dim CtaCaja = Sql("INSERT INTO cuenta (descripcion) VALUES ('CAJA EFECTIVO')")
        Dim CtaQR = Sql("INSERT INTO cuenta (descripcion) VALUES ('MERCADOPAGO')")
        Dim Efectivo = Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('EFECTIVO', 'EFECTIVO', 'CLIENTE', @p0)", CtaCaja)
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id, comprobante_caja_adic) VALUES ('QR', 'MERCADOPAGO QR', 'CLIENTE', @p0, 1)", CtaQR)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Caja = Sql("INSERT INTO caja (nombre, sucursal_id) VALUES ('CAJA 1', 1)")
        Dim Op = Sql("INSERT INTO caja_operacion (caja_id, nro_caja_operacion, usuario_id, apertura, cierre) VALUES (@p0, 7, 1, '2024-05-20 08:00', '2024-05-20 20:00')", Caja)
        Dim Trf = Sql("INSERT INTO transferencia (nro_transferencia, sucursal_origen_id, sucursal_destino_id, usuario_origen_id) VALUES (55, 1, @p0, 1)", Norte)
        Dim Linea = Sql("INSERT INTO transferencia_linea (transferencia_id, cuenta_id, importe) VALUES (@p0, @p1, 1500)", Trf, CtaCaja)
        Sql("INSERT INTO caja_forma_pago (caja_operacion_id, forma_pago_id, tipo, importe) VALUES (@p0, @p1, 'APERTURA', 1000)", Op, Efectivo)
        Dim Cierre = Sql("INSERT INTO caja_forma_pago (caja_operacion_id, forma_pago_id, transferencia_linea_id, tipo, importe, adicional) VALUES (@p0, @p1, @p2, 'TRANSFERENCIA', 1500, '{""cierre"": 1}')", Op, Efectivo, Linea)
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, caja_operacion_id, fechahora) VALUES (1, 1, @p0, '2024-05-20 11:00')", Op)
        Dim Fc = Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, json) VALUES (@p0, 1, 1, 1, '2024-05-20', 'VENTA', 'B', '0001-00000321', '{""comprobante_pago_mpqr"": ""MP-998877""}')", Proceso)
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe) VALUES (@p0, @p1, 1, 300)", Proceso, CtaQR)
        Dim Fiscal = Sql("INSERT INTO fiscal (numero) VALUES (3)")
        Dim Lote = Sql("INSERT INTO fiscal_lote (nro_lote, caja_id, fecha_apertura, fecha_cierre, fiscal_id, usuario_id) VALUES (12, @p0, '2024-05-20 08:00', '2024-05-20 19:00', @p1, 1)", Caja, Fiscal)
        Sql("INSERT INTO fiscal_lote_linea (fiscal_lote_id, factura_id) VALUES (@p0, @p1)", Lote, Fc)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, iva) VALUES (@p0, 'SILLA', 2, 121, 21)", Fc)
        Dim Rpt As New rptComprobanteCaja(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of caja_forma_pago)("caja_forma_pago", Cierre))
        Dim Listado = Listar(Rpt)
        Assert.Contains("txtNumero: Nro: 7", Listado)
        Assert.Contains("txtDeclaracion: Yo ADMINISTRADOR realizo el cierre de la caja CAJA 1 - Sucursal CASA CENTRAL.Transfiero en concepto de TRANSFERENCIA DE CAJA dirigido a SUCURSAL NORTE.", Listado)
        Assert.Contains("txtTransfNro: 00000055", Listado)
        Assert.Contains("| PESOS | 0 | APERTURA | 1 | Apertura | 1000,0000", Listado)
        Assert.Contains("| TRANSFERENCIA | 0 | 1500,0000 |", Listado)
        Assert.Contains("| 12 | " & Caja & " |", Listado)
        Assert.Contains("| 20/5/2024 7:00:00 p. m. | 3 | ADMINISTRADOR | 1 | 242,00", Listado)
        Assert.Contains("| MERCADOPAGO | FC B 0001-00000321 | MP-998877 | 300,0000", Listado)
        Assert.Equal(New Object() {"MP-998877"}, Campo(Rpt, "ctbMercadoPagoQR", "vNroReferencia"))
        Assert.Equal(New Object() {"Apertura", "Transferencias", "Ingresos", "Egresos", "Fondo de Caja", "Diferencia"}, Campo(Rpt, "ctbRes", "texto_tipo"))
        Assert.Equal(New Object() {"Transf." & vbCrLf & "Nº 00000055"}, Campo(Rpt, "ctbCuentas", "vTransferencia"))
        ' The opening voucher of the next session, still open: its row has no transfer line.
        Dim Op2 = Sql("INSERT INTO caja_operacion (caja_id, nro_caja_operacion, usuario_id, apertura) VALUES (@p0, 8, 1, '2024-05-21 08:00')", Caja)
        Dim Apertura = Sql("INSERT INTO caja_forma_pago (caja_operacion_id, forma_pago_id, tipo, importe) VALUES (@p0, @p1, 'APERTURA', 5000)", Op2, Efectivo)
        Rpt = New rptComprobanteCaja(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(Cargar(Of caja_forma_pago)("caja_forma_pago", Apertura))
        Listado = Listar(Rpt)
        Assert.Contains("txtNumero: Nro: 8", Listado)
        Assert.Contains("realizo la APERTURA de la Caja CAJA 1.", Listado)
        Assert.Contains("0 | APERTURA | APERTURA | 0 | 5000,0000 |", Listado)
    End Sub

End Class
