Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.TrabajosYGastos as the start runs them: the form opened with the report's name (its setup
''' phase), its filters set, Aceptar, then the listing its viewer shows. Rows of March 2024.
''' </summary>
Public Class FrmReportesTrabajosYGastosTests

    ''' <summary>
    ''' Runs one statement on the connection the session instance hands out; every fixture here
    ''' passes literal SQL with no values. The fixtures run before Abrir, so the rows already exist
    ''' when the form's setup phase and Aceptar read them. The database already holds user 1 named
    ''' admin and branch 1 named CASA CENTRAL, since no test inserts them and several listings show
    ''' those names.
    ''' </summary>
    Private Shared Sub Sql(Texto As String, ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>
    ''' The filter controls sit in Panel1 of the split container spcIzq. Find with True searches
    ''' nested controls, and Single makes the test fail when the name is missing or repeated.
    ''' Returning the collection lets callers index a control by name, as with chkProveedor, or pick
    ''' one by type, as with the CheckedListBox.
    ''' </summary>
    Private Shared Function Filtros(frm As Form) As Control.ControlCollection
        Return CType(frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1.Controls
    End Function

    ''' <summary>The form of the report Nombre after its setup phase, with its dates set to Desde..Hasta where it has them.</summary>
    Private Shared Function Abrir(Nombre As String, Optional Desde As Date = #2024-03-01#, Optional Hasta As Date = #2024-03-31#) As FrmReportes
        ' User 1 on branch 1 is the session for every report in this class; only the monitoring
        ' test switches user, and it does so after setup.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' A fresh instance replaces the shared one, so no state left by a previous test's instance
        ' reaches this form.
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim frm As New FrmReportes With {.NombreFuncion = Nombre}
        ' Load runs inside Mensajes, so message boxes raised during the setup phase are collected
        ' rather than left blocking, and they are discarded here.
        Dialogos.Mensajes(AddressOf frm.Show)
        ' Pairs each picker's name with its date. Find with False looks only at the panel's direct
        ' children. A report without one of these pickers gets no match and keeps its own
        ' defaults.
        For Each Fecha In {("Fecha1", Desde), ("Fecha2", Hasta)}
            Dim c = Filtros(frm).Find(Fecha.Item1, False)
            ' The cast assumes a control with that name is a DateTimePicker; any other type throws
            ' and fails the test.
            If c.Length > 0 Then CType(c(0), DateTimePicker).Value = Fecha.Item2
        Next
        Return frm
    End Function

    ''' <summary>Clicks Aceptar (Atender answers the dialogs it opens) and returns the texts of its message boxes.</summary>
    Private Shared Function Aceptar(frm As Form, Optional Atender As Func(Of Form, Boolean) = Nothing) As List(Of String)
        ' The button is found anywhere in the form and clicked inside Mensajes, so the returned
        ' list holds the texts of the boxes the click opens. For inverted dates it holds the
        ' single validation text. Atender stays Nothing unless the caller has a dialog to answer.
        Return Dialogos.Mensajes(AddressOf CType(frm.Controls.Find("btnAceptar", True).Single, Button).PerformClick, Atender)
    End Function

    ''' <summary>
    ''' The assertions read this text as fields joined by " | ", with named items such as
    ''' "TextBox16: Informe de Gastos" and sections in brackets such as "[ctbGastos]".
    ''' </summary>
    Private Shared Function Listado(frm As Form) As String
        ' The viewer is a Telerik WinForms ReportViewer named ReportViewer1; an empty string means
        ' no report was loaded.
        Return CType(frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Listado
    End Function

    ''' <summary>The listing of the report Nombre on March 2024, its form closed.</summary>
    Private Shared Function Listar(Nombre As String, Optional Filtrar As Action(Of FrmReportes) = Nothing) As String
        ' The order matters: setup and dates first, then the caller's filter changes, then
        ' Aceptar. Filtrar sees the form only after its setup phase has built the filters.
        Dim frm = Abrir(Nombre)
        Filtrar?.Invoke(frm)
        ' The messages of Aceptar are ignored here, so a failed validation shows up only as a
        ' listing without the expected rows.
        Aceptar(frm)
        ' The listing is read before the form is closed.
        Dim Texto = Listado(frm)
        frm.Close()
        Return Texto
    End Function

    ''' <summary>
    ''' Job 2 has rubro_id 0, which matches no inserted rubro, and the ReporteTrabajos test expects
    ''' its row with an empty first field.
    ''' </summary>
    Private Shared Sub Trabajos()
        Sql("INSERT INTO moneda (id, nombre, simbolo) VALUES (1, 'PESOS', '$')")
        Sql("INSERT INTO rubro (id, descripcion) VALUES (10, 'RELOJERIA')")
        Sql("INSERT INTO trabajo (id, descripcion, rubro_id) VALUES (1, 'CAMBIO DE PILA', 10), (2, 'LIMPIEZA', 0)")
        Sql("INSERT INTO trabajo_precio (trabajo_id, precio, moneda_id, descripcion) VALUES (1, 500, 1, 'STANDARD'), (2, 900, 1, 'GENERAL')")
    End Sub

    ''' <summary>
    ''' Expected amounts use a comma decimal separator with four decimals, so these texts assume a
    ''' culture that formats numbers that way.
    ''' </summary>
    <Fact>
    Public Sub ReporteTrabajos_TrabajosBajoSuRubro()
        Trabajos()
        Dim Texto = Listar("ReporteTrabajos")
        Assert.Contains("RELOJERIA | CAMBIO DE PILA | STANDARD | 500,0000", Texto)
        ' The leading " | " is the empty rubro field of job 2, which has no matching rubro.
        Assert.Contains(" | LIMPIEZA | GENERAL | 900,0000", Texto)
    End Sub

    <Fact>
    Public Sub ReporteTrabajosGrupos_TrabajosConSusPrecios()
        Trabajos()
        ' The "$" is the symbol of currency 1, the currency of the STANDARD price.
        Assert.Contains("CAMBIO DE PILA | STANDARD | $ | 500,0000", Listar("ReporteTrabajosGrupos"))
    End Sub

    ''' <summary>Client 50 (PEREZ ANA), workshop 7 (TALLER SUR); orders 1 (sent to the workshop), 2 (sent and back), 3 (April).</summary>
    Private Shared Sub Ordenes()
        ' Entity 70 has an empty nombre, and the workshop is shown by its razon_social in the
        ' listings.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (50, 'PEREZ', 'ANA'), (70, 'SUR', '')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (50)")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (7, 70, 'TALLER SUR')")
        ' Order 3 is dated April, outside the March period, so its work of 900 must not appear.
        ' Only order 1 has garantia 1.
        Sql("INSERT INTO orden (id, numero, fecha_hora, cliente_id, sucursal_id, estado, garantia) VALUES (1, 'OT-1', '2024-03-05', 50, 1, 'INGRESADA', 1), (2, 'OT-2', '2024-03-06', 50, 1, 'INGRESADA', 0), (3, 'OT-3', '2024-04-02', 50, 1, 'INGRESADA', 0)")
        ' Order 1 has one line, ENVIADA to supplier 7. Order 2 is sent and then RECIBIDA two days
        ' later with proveedor 0.
        Sql("INSERT INTO orden_linea (orden_id, fechahora, estado, sucursal_id, proveedor_id) VALUES (1, '2024-03-07', 'ENVIADA', 1, 7), (2, '2024-03-07', 'ENVIADA', 1, 7), (2, '2024-03-09', 'RECIBIDA', 1, 0)")
        Sql("INSERT INTO orden_trabajo (orden_id, trabajo, precio) VALUES (1, 'CAMBIO DE PILA', 300), (3, 'LIMPIEZA', 900)")
    End Sub

    <Fact>
    Public Sub ResumenComposturas_OrdenesDelPeriodoPorEstado()
        Ordenes()
        ' Traced from the fixture, the ENVIADA row is order 1 (one order, one with guarantee, its
        ' 300 of work) and the RECIBIDA row is order 2 (one order, no guarantee, no work). Order
        ' 3's 900 is left out by its April date.
        Dim Texto = Listar("ResumenComposturas")
        Assert.Contains("ENVIADA | 1 | 1 | 300,00", Texto)
        Assert.Contains("RECIBIDA | 1 | 0 | 0", Texto)
        Assert.DoesNotContain("900", Texto)
    End Sub

    <Fact>
    Public Sub OrdenesEnTalleres_LasQueSiguenEnElTaller()
        Ordenes()
        Dim Texto = Listar("OrdenesEnTalleres")
        Assert.Contains("OT-1 | ", Texto)
        ' The client prints as apellido, comma, nombre, and the workshop by its razon_social; the
        ' trailing " | " leaves the next field unchecked.
        Assert.Contains("PEREZ, ANA | TALLER SUR | ", Texto)
        ' OT-2 is left out because its latest line is RECIBIDA.
        Assert.DoesNotContain("OT-2", Texto)
    End Sub

    <Fact>
    Public Sub ProductosPrestados_PrestamosDeLasOrdenesDeLaSucursal()
        Ordenes()
        Sql("INSERT INTO producto (id, descripcion) VALUES (5, 'RELOJ DE CORTESIA'), (6, 'RELOJ DEL CLIENTE')")
        Sql("INSERT INTO producto_stk (id, producto_id) VALUES (15, 5), (16, 6)")
        ' Order 1 holds a product of type PRODUCTO_PRESTAMO and one of type PRODUCTO_STK; only the
        ' first kind must be listed.
        Sql("INSERT INTO orden_producto_stk (orden_id, producto_stk_id, tipo) VALUES (1, 15, 'PRODUCTO_PRESTAMO'), (1, 16, 'PRODUCTO_STK')")
        Dim Texto = Listar("ProductosPrestados")
        ' ENVIADA comes from the state of order 1's only line.
        Assert.Contains("PEREZ, ANA | RELOJ DE CORTESIA | ENVIADA", Texto)
        Assert.DoesNotContain("RELOJ DEL CLIENTE", Texto)
    End Sub

    <Fact>
    Public Sub Logs_OperacionesDelPeriodo()
        Sql("INSERT INTO log_categoria (id, descripcion) VALUES (3, 'FACTURACION')")
        ' The second log is dated April, outside the period; its empty tabla and registro 0 are
        ' never checked.
        Sql("INSERT INTO log (fechahora, log, log_categoria_id, usuario_id, tabla, registro_id) VALUES ('2024-03-10 10:00', 'ANULO FACTURA', 3, 1, 'factura', 44), ('2024-04-10', 'FUERA', 3, 1, '', 0)")
        Dim Texto = Listar("Logs")
        ' "admin" is the name of user 1, which the test does not insert.
        Assert.Contains("admin | FACTURACION | ANULO FACTURA | factura | 44", Texto)
        Assert.DoesNotContain("FUERA", Texto)
    End Sub

    <Fact>
    Public Sub FechasInvertidas_AvisaYNoCargaElReporte()
        ' Desde comes after Hasta, so the setup leaves the pickers inverted.
        Dim frm = Abrir("Logs", #2024-03-31#, #2024-03-01#)
        ' Exactly one message is expected, the date validation, and nothing else is raised by the
        ' click.
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta'"}, Aceptar(frm))
        ' The empty listing shows that the viewer got no report after the failed validation.
        Assert.Equal("", Listado(frm))
        frm.Close()
    End Sub

    ''' <summary>Own cheque 100 given in a payment to supplier 7 (TALLER SUR) on March 5th, cashed April 2nd; a third party's cheque 200 received from a client.</summary>
    Private Shared Sub Cheques()
        ' Entity 70 is supplier 7, TALLER SUR, the receiver of the own cheque.
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (70, 'SUR', '')")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (7, 70, 'TALLER SUR')")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11120000, 0, 'VALORES A DEPOSITAR')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-05'), (2, 1, 1, '2024-03-08')")
        ' Entry 1 credits 1000 to VALORES A DEPOSITAR in the payment's process; entry 2 debits
        ' 2500 in process 2 for the received cheque.
        Sql("INSERT INTO libro_diario (id, proceso_id, cuenta_id, sucursal_id, debe, haber) VALUES (1, 1, 11120000, 1, 0, 1000), (2, 2, 11120000, 1, 2500, 0)")
        Sql("INSERT INTO orden_pago (id, nro_orden, proceso_id, entidad_id, sucursal_id) VALUES (1, 1, 1, 70, 1)")
        Sql("INSERT INTO pago_prov (id, orden_pago_id, proceso_id, libro_diario_id, fecha, importe) VALUES (1, 1, 1, 1, '2024-03-05', 1000)")
        ' Cheque 1 has vencimiento March 30 and fecha_cobro April 2, so it is in March by its
        ' emission date but not by its cashing date. Cheque 2 has no fecha_cobro.
        Sql("INSERT INTO cheque (id, nro_cheque, banco, pertenece, importe, vencimiento, fecha_cobro) VALUES (1, '100', 'NACION', 'PROPIO', 1000, '2024-03-30', '2024-04-02'), (2, '200', 'GALICIA', 'TERCERO', 2500, '2024-03-20', NULL)")
        ' Cheque 1 moves through entry 1 and payment 1 to the supplier; cheque 2 moves through
        ' entry 2 with pago_id 1 and pago_prov_id 0.
        Sql("INSERT INTO cheque_movimiento (cheque_id, libro_diario_id, pago_prov_id, pago_id) VALUES (1, 1, 1, 0), (2, 2, 0, 1)")
    End Sub

    ''' <summary>With own cheque 300 given to supplier 8 (NORTE SRL) on March 12th, the supplier filter keeps the cheques of the supplier found by its name.</summary>
    <Fact>
    Public Sub ChequesEmitidos_PropiosPorFechaDeEmisionOCobro()
        Cheques()
        ' Supplier 8 points to entity 80, which is never inserted, so its name in the listing can
        ' only come from razon_social.
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (8, 80, 'NORTE SRL')")
        Sql("INSERT INTO orden_pago (id, nro_orden, entidad_id, sucursal_id) VALUES (2, 2, 80, 1)")
        Sql("INSERT INTO pago_prov (id, orden_pago_id, fecha, importe) VALUES (2, 2, '2024-03-12', 300)")
        Sql("INSERT INTO cheque (id, nro_cheque, banco, pertenece, importe, vencimiento) VALUES (3, '300', 'MACRO', 'PROPIO', 300, '2024-03-25')")
        Sql("INSERT INTO cheque_movimiento (cheque_id, pago_prov_id) VALUES (3, 2)")
        ' With the default filter, both own cheques fall in March through their payments (March 5
        ' and March 12). The third party's GALICIA cheque is excluded.
        Dim Texto = Listar("ChequesEmitidos")
        Assert.Contains("| 100 | NACION | TALLER SUR | 1000,0000", Texto)
        Assert.Contains("| 300 | MACRO | NORTE SRL | 300,0000", Texto)
        Assert.DoesNotContain("GALICIA", Texto)
        ' Picks the combo that offers "Fecha Cobro" and selects it. Cheque 100 was cashed on April
        ' 2, so it drops out of March.
        Assert.DoesNotContain("| 100 |", Listar("ChequesEmitidos", Sub(f) CType(Filtros(f).OfType(Of ComboBox).First(Function(c) c.Items.Contains("Fecha Cobro")), ComboBox).SelectedItem = "Fecha Cobro"))
        Texto = Listar("ChequesEmitidos", Sub(f)
                                              ' Ticking chkProveedor turns the supplier filter on
                                              ' before the search button picks which supplier.
                                              CType(Filtros(f)("chkProveedor"), CheckBox).Checked = True
                                              ' The search dialog opened by btnBuscaProveedor is
                                              ' answered by typing "sur" in its only TextBox and
                                              ' closing it with OK. The test expects this
                                              ' lowercase text to select supplier 7, TALLER SUR.
                                              Dialogos.Mensajes(AddressOf CType(Filtros(f)("btnBuscaProveedor"), Button).PerformClick, Function(d)
                                                                                                                                       d.Controls.OfType(Of TextBox).Single.Text = "sur"
                                                                                                                                       d.DialogResult = DialogResult.OK
                                                                                                                                       Return True
                                                                                                                                   End Function)
                                          End Sub)
        ' With the supplier filter on, only cheque 100 of TALLER SUR remains; cheque 300 of NORTE
        ' SRL is gone.
        Assert.Contains("| 100 | NACION | TALLER SUR | 1000,0000", Texto)
        Assert.DoesNotContain("| 300 |", Texto)
    End Sub

    <Fact>
    Public Sub MovimientosCheques_EntregadosYRecibidos()
        Cheques()
        Dim Texto = Listar("MovimientosCheques")
        ' Traced from the fixture, the own cheque was given out through entry 1 (debe 0, haber
        ' 1000), so it is ENTREGADO with 1000 in the last field. Its account is the entry's cuenta
        ' 11120000.
        Assert.Contains("| 100 | NACION | PROPIO | ENTREGADO | VALORES A DEPOSITAR | 0,0000 | 1000,0000 | 1000,0000", Texto)
        ' The third party's cheque came in through entry 2 (debe 2500, haber 0), so it is RECIBIDO
        ' with 2500 in the last field.
        Assert.Contains("| 200 | GALICIA | TERCERO | RECIBIDO | VALORES A DEPOSITAR | 2500,0000 | 0,0000 | 2500,0000", Texto)
    End Sub

    ''' <summary>Dollars bought (operation 1) and sold (2) at branch 1, one bought at branch 2 (3) and one annulled (4).</summary>
    Private Shared Sub Monedas()
        ' Branch 2 exists only for these operations; the session stays on branch 1.
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        ' Linking user 1 to branch 2 gives the session user a second branch besides branch 1.
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (1, 2)")
        Sql("INSERT INTO moneda (id, nombre, simbolo) VALUES (1, 'PESOS', '$'), (2, 'DOLAR', 'U$S')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (50, 'PEREZ', 'ANA')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-05'), (2, 1, 1, '2024-03-06'), (3, 2, 1, '2024-03-07'), (4, 1, 1, '2024-03-08')")
        ' Operation 4 has proceso_anulado_id 9, which marks it as annulled; the others have 0.
        Sql("INSERT INTO operacion_moneda (id, nro_operacion, proceso_id, proceso_anulado_id, entidad_id, fecha) VALUES (1, 11, 1, 0, 50, '2024-03-05'), (2, 12, 2, 0, 50, '2024-03-06'), (3, 13, 3, 0, 50, '2024-03-07'), (4, 14, 4, 9, 50, '2024-03-08')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, conciliado) VALUES (1, 1, 1, 1), (2, 1, 1, 1), (3, 1, 2, 1), (4, 1, 1, 1)")
        ' The sign of importe separates a purchase (100 and 10) from a sale (-50).
        Sql("INSERT INTO operacion_moneda_linea (operacion_moneda_id, moneda_id, importe, cotizacion) VALUES (1, 2, 100, 900), (2, 2, -50, 950), (3, 2, 10, 900), (4, 2, 70, 900)")
    End Sub

    <Fact>
    Public Sub OperacionesMonedasCompraSuc_ComprasDeLasSucursalesTildadas()
        Monedas()
        Dim Texto = Listar("OperacionesMonedasCompraSuc", Sub(f)
                                                               ' The filter panel must hold exactly one
                                                               ' CheckedListBox, the branch list.
                                                               Dim Lista = Filtros(f).OfType(Of CheckedListBox).Single
                                                               ' Ticks every listed branch, so both branch 1 and
                                                               ' branch 2 take part.
                                                               For i = 0 To Lista.Items.Count - 1
                                                                   Lista.SetItemChecked(i, True)
                                                               Next
                                                           End Sub)
        ' Traced: 100 dollars at a rate of 900 give 100 × 900 = 90000 for operation 11 at CASA
        ' CENTRAL.
        Assert.Contains("| 11 | COMPRA | PEREZ ANA | DOLAR | 100,0000 | 900,000000 | 90000,0000000000 | CASA CENTRAL", Texto)
        ' Operation 13 belongs to branch 2 and appears only because that branch was ticked.
        Assert.Contains("| 13 | COMPRA | PEREZ ANA | DOLAR | 10,0000 | ", Texto)
        ' Operation 12 is a sale, so it has no place in a purchase report.
        Assert.DoesNotContain("| 12 |", Texto)
        ' Operation 14 is annulled and must be left out even though it is a purchase.
        Assert.DoesNotContain("| 14 |", Texto)
    End Sub

    <Fact>
    Public Sub OperacionesMonedasSuc_SinSucursalesTildadasLasPide()
        Monedas()
        Dim frm = Abrir("OperacionesMonedasSuc")
        Dim Lista = Filtros(frm).OfType(Of CheckedListBox).Single
        ' The session's branch starts ticked; untick it.
        Assert.Equal({"CASA CENTRAL"}, Lista.CheckedItems.Cast(Of sucursal).Select(Function(s) s.nombre))
        ' Unticking the only ticked item leaves the list with no branch, which Aceptar must
        ' reject.
        Lista.SetItemChecked(Lista.CheckedIndices(0), False)
        ' The validation text is the only message expected from the click.
        Assert.Equal({"Indique las sucursales"}, Aceptar(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub OperacionesMonedas_LasDeLaSucursalDeLaSesion()
        Monedas()
        Dim Texto = Listar("OperacionesMonedas")
        Assert.Contains("| 11 | COMPRA |", Texto)
        ' The sale's importe of -50 is listed as 50,0000 next to the word VENTA.
        Assert.Contains("| 12 | VENTA | PEREZ ANA | DOLAR | 50,0000 |", Texto)
        ' Operation 13 was made at branch 2, and this report covers only the session's branch 1.
        Assert.DoesNotContain("| 13 |", Texto)
    End Sub

    <Fact>
    Public Sub ReporteActualizacionPrecios_CalculosDesdeLaFecha()
        Sql("INSERT INTO producto (id, descripcion) VALUES (5, 'RELOJ PULSERA')")
        Sql("INSERT INTO tipo_producto_calculo (id, tipo, define_precio) VALUES (1, 'PRECIO VENTA', 1)")
        ' Two calculations for the same product and type: March 10 falls inside the period, and
        ' February 10 is before Desde.
        Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe, fecha) VALUES (5, 1, 1500, '2024-03-10'), (5, 1, 1200, '2024-02-10')")
        Dim Texto = Listar("ReporteActualizacionPrecios")
        Assert.Contains("| 5 | RELOJ PULSERA | PRECIO VENTA | 1500,0000", Texto)
        ' The February calculation of 1200 must not be listed.
        Assert.DoesNotContain("1200", Texto)
    End Sub

    ''' <summary>The purchases of 2024 from supplier SUR with their totals (2 x 121 and 1 x 500); one of December 2023 is left out.</summary>
    <Fact>
    Public Sub ReporteCompras_ComprasDelAnio()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (70, 'SUR', '')")
        Sql("INSERT INTO factura (id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (1, 70, 1, '2024-03-05', 'COMPRA', 'A', '0001-1'), (2, 70, 1, '2024-08-20', 'COMPRA', 'A', '0001-2'), (3, 70, 1, '2023-12-30', 'COMPRA', 'A', '0001-3')")
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (1, 'PINTURA', 2, 121), (2, 'LIJA', 1, 500), (3, 'CLAVOS', 1, 80)")
        ' The dates cover the whole of 2024, so the December 2023 invoice falls outside.
        Dim frm = Abrir("ReporteCompras", #2024-01-01#, #2024-12-31#)
        Aceptar(frm)
        ' Splits the listing on vbCrLf, keeps the purchase rows, and cuts each one from "COMPRA"
        ' on, so the fields before it are not compared.
        Dim Filas = Listado(frm).Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.Contains("COMPRA A 0001-")).Select(Function(l) l.Substring(l.IndexOf("COMPRA")))
        frm.Close()
        ' Assert.Equal compares the sequence in order, so invoice 1 must come before invoice 2.
        ' Invoice 1 totals 2 × 121 = 242,00, and invoice 3 of 2023 is absent.
        Assert.Equal({"COMPRA A 0001-1 | SUR | 242,00", "COMPRA A 0001-2 | SUR | 500,00"}, Filas)
    End Sub

    ''' <summary>An expense of supplier 7 (TALLER SUR) at branch 1 in March: 2 x 121 with 21% VAT of type ALQUILERES (account 42100000), its entry reconciled.</summary>
    Private Shared Sub Gastos()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (70, 'SUR', '')")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (7, 70, 'TALLER SUR')")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (42100000, 0, 'ALQUILERES')")
        ' The cost center points to entity 80, which this fixture never inserts.
        Sql("INSERT INTO centro_costo (id, nombre, entidad_id) VALUES (3, 'ADMINISTRACION', 80)")
        Sql("INSERT INTO gasto_tipo (id, descripcion, cuenta_id) VALUES (1, 'ALQUILER', 42100000)")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-05')")
        ' The entry of process 1 debits 200 to ALQUILERES at branch 1 and is reconciled.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, conciliado) VALUES (1, 42100000, 1, 200, 1)")
        Sql("INSERT INTO gasto (id, proceso_id, proveedor_id, sucursal_id, fecha, tipo, comprobante) VALUES (1, 1, 7, 1, '2024-03-05', 'A', '0001-7')")
        ' Worked numbers: 2 × 121 = 242 including 21% VAT, and 242 / 1,21 = 200, the same 200 the
        ' entry debits.
        Sql("INSERT INTO gasto_linea (gasto_id, gasto_tipo_id, centro_costo_id, descripcion, cantidad, importe, iva) VALUES (1, 1, 3, 'MARZO', 2, 121, 21)")
    End Sub

    <Fact>
    Public Sub Gastos_LineasDeGastoConSuProveedorYCuenta()
        Gastos()
        Dim Texto = Listar("Gastos")
        ' The bracketed name marks the section of the listing that holds the expense rows.
        Assert.Contains("[ctbGastos]", Texto)
        Assert.Contains("| 1 | CASA CENTRAL | ", Texto)
        Assert.Contains("| ALQUILERES | TALLER SUR | ", Texto)
        ' The text after 42100000 is the line's description, the expense's comprobante and type,
        ' and 70, the supplier's entity id; the fields after 70 are matched as they stand.
        Assert.Contains("| 200,0000 | 42100000 | MARZO | 0001-7 | A | 70 | 0 | SIN DEFINIR", Texto)
    End Sub

    ''' <summary>Conciliated or not (REPORTE_DEFECTO Nothing): the expense and a purchase's expense line of 242 with its VAT, 200 net.</summary>
    <Fact>
    Public Sub ResumenGastos_GastosDelPeriodoPorCuenta()
        Gastos()
        ' The REPORTE_DEFECTO parameter is stored as the text 'Nothing'.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('REPORTE_DEFECTO', 'Nothing')")
        ' The purchase has conciliado 0, and the test still expects it in the summary.
        Sql("INSERT INTO factura (id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (5, 70, 1, '2024-03-08', 'COMPRA', 'A', '0003-9', 0)")
        ' Worked numbers: one unit at 242 with 21% VAT gives 242 / 1,21 = 200 net, which is the
        ' 200 expected in the purchase's row.
        Sql("INSERT INTO factura_linea (factura_id, gasto_tipo_id, descripcion, cantidad, precio, iva) VALUES (5, 1, 'LUZ', 1, 242, 21)")
        Dim Texto = Listar("ResumenGastos")
        Assert.Contains("TextBox16: Informe de Gastos", Texto)
        ' Dates print day first with a "a. m." marker, so this expected text also depends on the
        ' culture.
        Assert.Contains("| ALQUILERES | TALLER SUR | 5/3/2024 12:00:00 a. m. | 200,0000 | 42100000 | MARZO | 0001-7 | A | 70", Texto)
        ' The purchase shows entity 70's apellido SUR, because it names an entity and not supplier
        ' 7.
        Assert.Contains("| ALQUILERES | SUR | 8/3/2024 12:00:00 a. m. | 200", Texto)
    End Sub

    <Fact>
    Public Sub ResumenGastosCentroCosto_TotalPorCentroYCuenta()
        Gastos()
        ' The expense line's cost center 3 is the group, with the account's description and its
        ' net 200.
        Assert.Contains("ADMINISTRACION | ALQUILERES | 200,0000", Listar("ResumenGastosCentroCosto"))
    End Sub

    ''' <summary>Loans 1 (paid in March) and 2 (annulled), quote 3, all of March.</summary>
    Private Shared Sub Ayudas()
        Sql("INSERT INTO entidad (id, apellido, nombre, nro_documento) VALUES (50, 'PEREZ', 'ANA', '20111222')")
        ' Loan 2 has proceso_anula_id 9, so it is annulled. Loan 3 has presupuesto 1, which makes
        ' it a quote. All three are dated in March.
        Sql("INSERT INTO ayuda_economica (id, nro_ayuda_economica, proceso_id, proceso_anula_id, cliente_id, entidad_id, sucursal_id, usuario_id, presupuesto, fecha, neto, cuotas) VALUES " &
            "(1, 101, 1, 0, 50, 50, 1, 1, 0, '2024-03-05', 1000, 10), (2, 102, 2, 9, 50, 50, 1, 1, 0, '2024-03-06', 2000, 5), (3, 103, 3, 0, 50, 50, 1, 1, 1, '2024-03-07', 3000, 12)")
    End Sub

    <Fact>
    Public Sub PresupuestosYAyudasOtorgados_PrestamosYPresupuestosDelPeriodo()
        Ayudas()
        Dim Texto = Listar("PresupuestosYAyudasOtorgados")
        ' The title text tells this report apart from AyudasEconomicas, which runs on the same
        ' rows.
        Assert.Contains("txtTitulo: Presupuestos y Préstamos Otorgados por Fecha", Texto)
        Assert.Contains("| 101 |", Texto)
        Assert.Contains("| 103 |", Texto)
        ' The quote 103 is listed among granted quotes and loans but not by AyudasEconomicas.
        Assert.DoesNotContain("| 103 |", Listar("AyudasEconomicas"))
    End Sub

    <Fact>
    Public Sub ControlAyudasEconomicas_PrestamosConSuEstado()
        Ayudas()
        Dim Texto = Listar("ControlAyudasEconomicas")
        ' Loan 101 has a net of 1000 in 10 instalments, and its last field is NO.
        Assert.Contains("AE 101 | PEREZ, ANA | admin | 1000,0000 | 10 | 1000,00000000 | NO | NO", Texto)
        ' Loan 102 differs from 101 in being annulled, and its last field is SI.
        Assert.Contains("AE 102 | PEREZ, ANA | admin | 2000,0000 | 5 | 2000,00000000 | NO | SI", Texto)
        ' The quote 103 has no place in this control of loans.
        Assert.DoesNotContain("AE 103", Texto)
    End Sub

    <Fact>
    Public Sub ClaveCredencial_LaClaveEnDosCodigosDeBarra()
        Dim frm = Abrir("ClaveCredencial")
        Aceptar(frm)
        ' The cast fails the test unless the viewer holds an rptCredencialClave report.
        Dim Rpt = CType(CType(frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Report, rptCredencialClave)
        Dim Texto = Listado(frm)
        frm.Close()
        ' The key comes from data the test does not insert; the report passes it through the
        ' parClave parameter.
        Assert.Equal("prueba", Rpt.ReportParameters("parClave").Value)
        ' Both barcodes must print the same parameter value.
        Assert.Contains("Barcode1: prueba", Texto)
        Assert.Contains("Barcode2: prueba", Texto)
    End Sub

    ''' <summary>Users 1 (admin) and 2 (cajero, not a superuser, so no layout file is written on the desktop); category 3 with its child 4; a log of each user in March.</summary>
    Private Shared Sub Monitoreo()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (2, 'CAJERO', 'LUIS')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 2, 'cajero')")
        Sql("INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (2, 1)")
        ' Category 4 is a child of 3 through log_categoria_padre_id and is worth 2 points.
        Sql("INSERT INTO log_categoria (id, descripcion, log_categoria_padre_id, puntos) VALUES (3, 'VENTAS', 0, 0), (4, 'ANULACION', 3, 2)")
        ' Each user has one log of category 4 in March, so a user filter that failed would show in
        ' the totals.
        Sql("INSERT INTO log (fechahora, log, log_categoria_id, usuario_id) VALUES ('2024-03-10', 'ANULO', 4, 1), ('2024-03-11', 'ANULO', 4, 2)")
    End Sub

    <Fact>
    Public Sub MonitoreoDeOperaciones_LogsDeLosUsuariosYCategoriasElegidos()
        Monitoreo()
        ' The setup phase runs as user 1.
        Dim frm = Abrir("MonitoreoDeOperaciones")
        ' Switching the session to user 2 after setup and before Aceptar makes Aceptar run as the
        ' non-superuser the fixture describes.
        ClsVariablesSesion.Instancia.Iniciar(2, 1)
        Dim Usuarios = Filtros(frm).OfType(Of Telerik.WinControls.UI.RadCheckedDropDownList).Single
        ' Ticks only the item bound to user 1 and unticks every other one, including items that
        ' are not bound to a usuario.
        For i = 0 To Usuarios.Items.Count - 1
            Dim Item = TryCast(Usuarios.Items(i), Telerik.WinControls.UI.RadCheckedListDataItem)
            Usuarios.SetItemChecked(i, Item IsNot Nothing AndAlso TypeOf Item.DataBoundItem Is usuario AndAlso CType(Item.DataBoundItem, usuario).id = 1)
        Next
        ' Other dialogs get False and are left unanswered. The tree dialog has every node ticked
        ' depth-first, using an explicit stack that starts from the roots, and is then accepted
        ' through its AcceptButton.
        Aceptar(frm, Function(d)
                         If TypeOf d IsNot modFunciones.DlgArbol Then Return False
                         Dim Pendientes As New Stack(Of TreeNode)(d.Controls.OfType(Of TreeView).Single.Nodes.Cast(Of TreeNode))
                         While Pendientes.Count > 0
                             Dim n = Pendientes.Pop
                             n.Checked = True
                             For Each h As TreeNode In n.Nodes
                                 Pendientes.Push(h)
                             Next
                         End While
                         CType(d.AcceptButton, Button).PerformClick()
                         Return True
                     End Function)
        Dim Texto = Listado(frm)
        frm.Close()
        Assert.Contains("[ctbLog]", Texto)
        ' The listing names admin even though the session belongs to user 2 at this point; the
        ' user filter, not the session, decides whose logs count.
        Assert.Contains("Usuarios: admin", Texto)
        ' One log of category 4, worth 2 points, in March 2024. The second log belongs to user 2
        ' and is not counted.
        Assert.Contains("| 4 | ANULACION | 2,00 | marzo-2024", Texto)
    End Sub

    <Fact>
    Public Sub MonitoreoDeOperaciones_SinUsuarioTildadoLoPide()
        Monitoreo()
        Dim frm = Abrir("MonitoreoDeOperaciones")
        ' No user starts ticked after the setup phase, so Aceptar refuses with this single
        ' message.
        Assert.Equal({"Debe seleccionar un usuario."}, Aceptar(frm))
        frm.Close()
    End Sub

    ''' <summary>Purchases of March from a supplier of the branch's province (CORDOBA, the filter's start) and from one of SALTA: the first listed with its line and VAT.</summary>
    <Fact>
    Public Sub ReporteFacturasCompras_FacturasDeProveedoresDeLaProvincia()
        Sql("INSERT INTO provincia (id, nombre) VALUES (5, 'CORDOBA'), (6, 'SALTA')")
        Sql("INSERT INTO localidad (id, nombre, provincia_id) VALUES (50, 'RIO CUARTO', 5), (60, 'ORAN', 6)")
        ' Branch 1 is placed in RIO CUARTO, which sets the province filter's start to CORDOBA.
        Sql("UPDATE sucursal SET localidad_id = 50 WHERE id = 1")
        ' Entity 70 is in CORDOBA and entity 80 in SALTA, so only the first passes the province
        ' filter.
        Sql("INSERT INTO entidad (id, apellido, nombre, localidad_id) VALUES (70, 'SUR', '', 50), (80, 'NORTE', '', 60)")
        Sql("INSERT INTO servicio (id, descripcion, tipo) VALUES (1, 'MERCADERIA', 'MERCADERIA')")
        Sql("INSERT INTO impuesto (id, nombre, tipo, grupo, valor, cuenta_id) VALUES (1, 'IVA 21', 'CREDITO', 'IVA', 21, 11410000)")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-05'), (2, 1, 1, '2024-03-06')")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (1, 1, 70, 1, 1, '2024-03-05', 'COMPRA', 'A', '0001-00000045', 1), (2, 2, 80, 1, 1, '2024-03-06', 'COMPRA', 'A', '0009-00000001', 1)")
        ' Worked numbers: 2 × 100 = 200 for TORNILLOS with a VAT rate of 21.
        Sql("INSERT INTO factura_linea (factura_id, servicio_id, sucursal_id, descripcion, cantidad, precio, iva) VALUES (1, 1, 1, 'TORNILLOS', 2, 100, 21), (2, 1, 1, 'TUERCAS', 1, 50, 21)")
        Dim Texto = Listar("ReporteFacturasCompras")
        ' The expected row has a double space before SUR, from entity 70's empty nombre.
        Assert.Contains("| FCC A 0001-00000045 | False |  SUR | admin | 200,00 | 1 | CASA CENTRAL | 2,0000 |  | TORNILLOS |  | 21,00 | 0,00 | 200,00 | True", Texto)
        ' Worked number: 34,71 equals 200 − 200 / 1,21, the VAT contained in the gross 200, shown
        ' against the tax's account 11410000.
        Assert.Contains("11410000 |  | 34,71", Texto)
        Assert.DoesNotContain("TUERCAS", Texto)
    End Sub

    ''' <summary>VISA's settlement of March (card 1000 less 30 of fees, 970 to the bank) and one of April.</summary>
    <Fact>
    Public Sub ReporteResumenLiquidaciones_AsientosDeLasLiquidacionesDelPeriodo()
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11150000, 0, 'TARJETAS A COBRAR'), (52100000, 0, 'COMISIONES TARJETA'), (11210000, 0, 'BANCO')")
        Sql("INSERT INTO tarjeta (id, nombre, cuenta_id) VALUES (1, 'VISA', 11150000)")
        Sql("INSERT INTO gasto_tipo (id, descripcion, cuenta_id, pertenece) VALUES (1, 'COMISION', 52100000, 'GASTOS TARJETA')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora) VALUES (1, 1, 1, '2024-03-10'), (2, 1, 1, '2024-04-10')")
        Sql("INSERT INTO tarjeta_liquidacion (id, tarjeta_id, proceso_id, nro_liquidacion, fecha, fechapago) VALUES (1, 1, 1, 'L-1', '2024-03-10', '2024-03-12'), (2, 1, 2, 'L-2', '2024-04-10', '2024-04-12')")
        ' Process 1's entries are 1000 credited to the card account, 30 debited to fees and 970
        ' debited to the bank, so 30 + 970 = 1000. Process 2 belongs to the April settlement.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber) VALUES (1, 11150000, 1, 0, 1000), (1, 52100000, 1, 30, 0), (1, 11210000, 1, 970, 0), (2, 11150000, 1, 0, 500)")
        Dim Texto = Listar("ReporteResumenLiquidaciones")
        ' The date shown is the settlement's fechapago, March 12, not its fecha of March 10.
        Assert.Contains("| L-1 | 12/3/2024 12:00:00 a. m. | 1 | VISA | 11150000 | TARJETAS A COBRAR | 0,0000 | 1000,0000 | 1000,0000 | False", Texto)
        Assert.Contains("| VISA | 52100000 | COMISIONES TARJETA | 30,0000 | 0,0000 | 0 | True", Texto)
        ' The April settlement L-2 is outside the period.
        Assert.DoesNotContain("L-2", Texto)
    End Sub

    ''' <summary>Jobs under the sale's (5) and the workshop's (6) guarantee in March, one without guarantee and one of April; the first billed 450.</summary>
    <Fact>
    Public Sub ReporteTrabajosMecanicos_TrabajosEnGarantiaConSuGrafico()
        Sql("INSERT INTO promocion_linea (id, descripcion) VALUES (5, 'GARANTIA VENTA'), (6, 'GARANTIA TALLER')")
        ' The parameters map guarantee identifiers 5 and 6 to the two promotion lines inserted
        ' above.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('IDENTIFICADOR_GARANTIA_VENTA', '5'), ('IDENTIFICADOR_GARANTIA_TALLER', '6')")
        Sql("INSERT INTO trabajo_precio (id, trabajo_id, precio) VALUES (3, 1, 500)")
        Sql("INSERT INTO orden (id, nro_orden, fecha_hora, sucursal_id, usuario_id) VALUES (1, 'OT-1', '2024-03-05', 1, 1), (2, 'OT-2', '2024-03-06', 1, 1), (3, 'OT-3', '2024-04-06', 1, 1)")
        ' Order 2 has one job under guarantee 6 and one with promotion 0, which has no guarantee.
        ' Order 3's job is dated April.
        Sql("INSERT INTO orden_trabajo (orden_id, trabajo_precio_id, promocion_linea_cliente_id, trabajo) VALUES (1, 3, 5, 'CAMBIO DE PILA'), (2, 3, 6, 'LIMPIEZA'), (2, 3, 0, 'PULIDO'), (3, 3, 5, 'MALLA')")
        Sql("INSERT INTO factura (id, tipo_factura, fecha, sucursal_id) VALUES (9, 'VENTA', '2024-03-09', 1)")
        ' Only order 1 is billed, at 450 against a list price of 500.
        Sql("INSERT INTO factura_linea (factura_id, orden_id, trabajo_precio_id, cantidad, precio) VALUES (9, 1, 3, 1, 450)")
        Dim Texto = Listar("ReporteTrabajosMecanicos")
        Assert.Contains("admin | OT-1 | 5/3/2024 12:00:00 a. m. | CAMBIO DE PILA | GARANTIA VENTA | 500,0000 | 450,00", Texto)
        ' OT-2 has no invoice line, so its billed amount is 0.
        Assert.Contains("admin | OT-2 | 6/3/2024 12:00:00 a. m. | LIMPIEZA | GARANTIA TALLER | 500,0000 | 0", Texto)
        ' Traced: two guaranteed jobs in March, one of each kind; PULIDO and MALLA are not
        ' counted.
        Assert.Contains("Trabajos realizados: Trabajos=2 | GarantiaVenta=1 | GarantiaTaller=1", Texto)
        Assert.DoesNotContain("PULIDO", Texto)
        Assert.DoesNotContain("MALLA", Texto)
    End Sub

    ''' <summary>Spare part CORONA of order OT-1 (assigned in February), sent to workshop 7; CRISTAL of OT-2, done, handed over on March 9th and billed.</summary>
    Private Shared Sub Fornituras()
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (50, 'PEREZ', 'ANA'), (70, 'SUR', '')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (50)")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (7, 70, 'TALLER SUR')")
        Sql("INSERT INTO sector (id, nombre, sucursal_id) VALUES (1, 'TALLER', 1)")
        Sql("INSERT INTO deposito (id, nombre, sector_id) VALUES (1, 'TALLER', 1)")
        Sql("INSERT INTO movimiento_estado (id, nombre, efecto) VALUES (1, 'ASIGNADA', 'INGRESO'), (2, 'ENTREGADA', 'EGRESO')")
        Sql("INSERT INTO producto (id, descripcion) VALUES (5, 'CORONA'), (6, 'CRISTAL')")
        ' Each product has one stock unit.
        Sql("INSERT INTO producto_stk (id, producto_id, cantidad) VALUES (15, 5, 1), (16, 6, 1)")
        Sql("INSERT INTO orden (id, numero, fecha_hora, cliente_id, sucursal_id, estado) VALUES (1, 'OT-1', '2024-02-05', 50, 1, 'INGRESADA'), (2, 'OT-2', '2024-03-06', 50, 1, 'INGRESADA')")
        ' OT-1's line goes to supplier 7 in February, and OT-2's line is TERMINADA in March with
        ' proveedor 0.
        Sql("INSERT INTO orden_linea (id, orden_id, fechahora, estado, sucursal_id, proveedor_id) VALUES (11, 1, '2024-02-07', 'ENVIADA', 1, 7), (21, 2, '2024-03-08', 'TERMINADA', 1, 0)")
        Sql("INSERT INTO orden_producto_stk (orden_id, producto_stk_id, tipo, q_enviada) VALUES (1, 15, 'FORNITURA', 1), (2, 16, 'FORNITURA', 1)")
        ' Stock 15 is only assigned, in February. Stock 16 is assigned on March 8 and delivered
        ' with the EGRESO state on March 9.
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, orden_linea_id, movimiento_estado_id, cantidad) VALUES ('2024-02-07', 15, 1, 11, 1, 1), ('2024-03-08', 16, 1, 21, 1, 1), ('2024-03-09', 16, 1, 21, 2, 1)")
        Sql("INSERT INTO factura (id, tipo_factura, fecha, sucursal_id) VALUES (9, 'VENTA', '2024-03-09', 1)")
        ' The invoice line bills order 2, which marks its spare part as billed.
        Sql("INSERT INTO factura_linea (factura_id, orden_id, cantidad, producto_unidad_mult) VALUES (9, 2, 1, 1)")
    End Sub

    <Fact>
    Public Sub ForniturasEnOrdenes_LasDeTodasLasOrdenesSinPeriodo()
        Fornituras()
        Dim Texto = Listar("ForniturasEnOrdenes")
        ' OT-1 from February is still listed because this report has no period. 3RO matches its
        ' line sent to supplier 7, and NO matches that it is unbilled.
        Assert.Contains("11 | OT-1 | 15 | CORONA |  | 15 |  | 1,000 | 1,000 | 1,000 | 3RO | 7/2/2024 12:00:00 a. m. | NO", Texto)
        ' OT-2 appears too; its other fields are checked by the delivered-parts test.
        Assert.Contains("21 | OT-2 | 16 | CRISTAL |", Texto)
    End Sub

    <Fact>
    Public Sub ForniturasEnTalleres_LasDeOrdenesEnviadas()
        Fornituras()
        Dim Texto = Listar("ForniturasEnTalleres")
        Assert.Contains("11 | OT-1 | 15 | CORONA |", Texto)
        ' The final 7 matches supplier 7 of OT-1's line.
        Assert.Contains("| 7/2/2024 12:00:00 a. m. | NO | 7", Texto)
        ' OT-2's line is TERMINADA, not sent, so CRISTAL is left out.
        Assert.DoesNotContain("CRISTAL", Texto)
    End Sub

    <Fact>
    Public Sub ForniturasEntregadas_EntregasDelPeriodoFacturadas()
        Fornituras()
        Dim Texto = Listar("ForniturasEntregadas")
        ' PROPIO matches OT-2's line having proveedor 0. The date is the delivery movement of
        ' March 9, and SI marks it as billed.
        Assert.Contains("21 | OT-2 | 16 | CRISTAL |  | 16 |  | 1,000 | 1,000 | 1,000 | PROPIO | 9/3/2024 12:00:00 a. m. | SI", Texto)
        ' CORONA was never delivered, so it is absent.
        Assert.DoesNotContain("CORONA", Texto)
    End Sub

    ''' <summary>Purchase order 15 of branch 1 (1000) billed at 1100 with no taxes, order 16 of branch 2 (50) billed as ordered.</summary>
    Private Shared Sub OrdenesCompra()
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (70, 'SUR', '')")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social) VALUES (7, 70, 'TALLER SUR')")
        ' Order 15 belongs to branch 1 and order 16 to branch 2, each linked to its invoice
        ' through factura_id.
        Sql("INSERT INTO ordencompra (id, nro_orden, fecha, proveedor_id, sucursal_id, factura_id, estado, usuario_id) VALUES (1, '15', '2024-03-05', 7, 1, 45, 'RECIBIDA', 1), (2, '16', '2024-03-06', 7, 2, 46, 'RECIBIDA', 1)")
        Sql("INSERT INTO ordencompra_linea (ordencompra_id, descripcion, cantidad, importe, sucursal_id) VALUES (1, 'TORNILLOS', 10, 100, 1), (2, 'TUERCAS', 5, 10, 2)")
        Sql("INSERT INTO factura (id, entidad_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura) VALUES (45, 70, 1, 1, '2024-03-07', 'COMPRA', 'A', '0001-00000045'), (46, 70, 2, 1, '2024-03-08', 'COMPRA', 'A', '0001-00000046')")
        ' Worked numbers: order 15 is 10 × 100 = 1000 against an invoice of 10 × 110 = 1100. Order
        ' 16 is 5 × 10 = 50 on both sides.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, sucursal_id) VALUES (45, 'TORNILLOS', 10, 110, 1), (46, 'TUERCAS', 5, 10, 2)")
    End Sub

    <Fact>
    Public Sub DiferenciaOrdenCompra_OrdenesDeLaSucursalContraSuFactura()
        OrdenesCompra()
        Dim Texto = Listar("DiferenciaOrdenCompra")
        ' Worked numbers: the difference is 1100 − 1000 = 100, and 100 / 1000 = 0,1. The order
        ' number pads branch nro 1 and order 15 as 0001-00000015. The date 1/1/0001 is the default
        ' Date value of a date that was never set.
        Assert.Contains("1 | CASA CENTRAL | 1 | 0001-00000015 | 5/3/2024 12:00:00 a. m. | 1/1/0001 12:00:00 a. m. | RECIBIDA | TALLER SUR |  |  | admin |  | 1000,00 | 100,00 | 0,1 |", Texto)
        Assert.Contains("| 1 | 45 | FCC A 0001-00000045 | A |", Texto)
        ' Only the session's branch is covered, so branch 2's order is absent.
        Assert.DoesNotContain("NORTE", Texto)
    End Sub

    <Fact>
    Public Sub DiferenciaOrdenCompraSuc_OrdenesDeTodasLasSucursales()
        OrdenesCompra()
        Dim Texto = Listar("DiferenciaOrdenCompraSuc")
        ' The heading joins the names of both branches with " - ".
        Assert.Contains("CASA CENTRAL - NORTE", Texto)
        Assert.Contains("1 | CASA CENTRAL | 1 | 0001-00000015 |", Texto)
        ' Branch 2's order is padded with its nro 2 as 0002-00000016.
        Assert.Contains("2 | NORTE | 2 | 0002-00000016 |", Texto)
    End Sub

End Class
