Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The reports of FrmReportes.LibrosYPlanillas through the form as the start opens it, on rows in MariaDB.</summary>
Public Class FrmReportesLibrosYPlanillasTests

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>Two clients (9600, 9601) of category 9600/9601, a CTA CTE and a SENIA method, one process a day.</summary>
    Private Shared Sub Datos()
        ' The session is started before the first Sql call, as Sql takes its connection from
        ' ClsVariablesSesion; its branch 1 is the one the reports below use when no other branch
        ' is chosen.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Each listed table loses only its rows with ids 9600 to 9699, the range these tests
        ' insert into, so a rerun does not collide with its own earlier rows and other rows are
        ' left alone.
        For Each T In {"libro_diario", "proceso", "forma_pago", "cliente_cliente_cat", "entidad", "recibo", "pago", "factura", "factura_linea", "cuenta", "remito", "remito_linea", "pto_vta"}
            Sql("DELETE FROM " & T & " WHERE id>=9600 AND id<9700")
        Next
        ' These two parameters are inserted by some tests (RetirosPersonales,
        ' ReporteGeneralVentas), so they are removed here and every test starts without them.
        Sql("DELETE FROM parametro WHERE nombre IN ('CUENTA_ANTICIPO_PERSONAL', 'SERVICIO SENA')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        ' cliente_categoria is not in the list above, so its two ids are removed here before being
        ' inserted again.
        Sql("DELETE FROM cliente_categoria WHERE id IN (9600, 9601)")
        Sql("INSERT INTO cliente_categoria (id, categoria) VALUES (9600, 'MAYORISTA'), (9601, 'MINORISTA')")
        Sql("INSERT INTO cliente_cliente_cat (id, entidad_id, cliente_categoria_id) VALUES (9600, 9600, 9600), (9601, 9601, 9601)")
        ' Account 9600 is reached through the CTA CTE method and account 9601 through the SENIA
        ' one. So in the tests, journal lines on 9600 count as current account and lines on 9601
        ' count as deposits.
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9600, 'CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 9600, 1), (9601, 'SEÑA', 'SENIA', 'CLIENTE', 9601, 2)")
        Sql("INSERT INTO proceso (id, fechahora, comprobante) VALUES (9600, '2024-02-20 10:00', 'FC 1'), (9601, '2024-03-05 11:00', 'FC 2'), (9602, '2024-03-20 12:00', 'RC 1')")
        ' A fresh ClsEnumerados is made after the rows are written, so an instance built now
        ' starts after them.
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ''' <summary>
    ''' conciliado defaults to True and sucursal_id to 1, the session's branch. Tests pass False or
    ''' 2 for the rows a report must leave out until a filter lets them in.
    ''' </summary>
    Private Shared Sub Linea(ByVal id As Integer, ByVal proceso_id As Integer, ByVal cuenta_id As Integer, ByVal entidad_id As Integer, ByVal debe As Decimal, ByVal haber As Decimal,
                             ByVal vencimiento As Date, Optional ByVal conciliado As Boolean = True, Optional ByVal sucursal_id As Integer = 1)
        ' The values follow the order of the @p0 to @p8 placeholders, so adding a column means
        ' adding its value at the same position.
        Sql("INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
            id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado)
    End Sub

    ''' <summary>
    ''' The default period is March 2024, which puts process 9600 (20 February) in the balance
    ''' before the period and processes 9601 and 9602 inside it.
    ''' </summary>
    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#, Optional ByVal Hasta As Date = #2024-03-31#) As FrmReportes
        Return Formulario.Abrir(Nombre, Desde, Hasta)
    End Function

    ''' <summary>Chooses "(TODAS)", the first item of the form's branch combo.</summary>
    Private Shared Sub Todas(ByVal Frm As FrmReportes)
        ' Single throws unless exactly one combo in the left panel of spcIzq has a sucursal
        ' selected. The form must therefore have loaded its branch list with a branch chosen
        ' before this runs.
        CType(Control(Frm, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of ComboBox).Single(Function(c) TypeOf c.SelectedItem Is sucursal).SelectedIndex = 0
    End Sub

    Private Shared Sub Tildar(ByVal Lista As CheckedListBox, ByVal Condicion As Func(Of Object, Boolean))
        For i = 0 To Lista.Items.Count - 1
            ' Every item is set, not only those that match, so a condition that is always False
            ' clears all checks and one that is always True checks them all.
            Lista.SetItemChecked(i, Condicion(Lista.Items(i)))
        Next
    End Sub

    <Fact>
    Public Sub DeudasVencidas_SaldoDeLoVencidoALaFechaPorCliente()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        ' GOMEZ's 500 is due on 10 April, after the period's end, so it is not yet overdue.
        Linea(9602, 9601, 9600, 9601, 500, 0, #2024-04-10#)
        ' A line that is not conciliated; the expected 700 leaves its 50 out.
        Linea(9603, 9601, 9600, 9600, 50, 0, #2024-03-05#, False)
        Dim Frm = Abrir("DeudasVencidas")
        Pulsar(Frm)
        ' Single asserts there is exactly one client row. It is PEREZ: debe 1000 due 1 March minus
        ' haber 300 due 20 March gives 700.
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"PEREZ ANA", "700"}, {Fila("Cliente"), CDec(Fila("Deuda")).ToString("0")})
        Assert.Contains("PEREZ ANA | ", Listado(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ListadoCobranzas_RecibosDelPeriodoConSusPagos()
        Datos()
        ' Of the four receipts, only 15 is conciliated, not voided and dated in March. 16 is not
        ' conciliated, 17 is voided (anulado 1) and 18 is dated in April.
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, fechahora, conciliado, anulado) VALUES (9600, 15, 'X', 9600, '2024-03-05 10:00', 1, 0), (9601, 16, 'X', 9601, '2024-03-06', 0, 0), (9602, 17, 'X', 9601, '2024-03-07', 1, 1), (9603, 18, 'X', 9601, '2024-04-07', 1, 0)")
        ' Receipt 15 has two payments, 100 and 50, and the report is expected to sum them into
        ' 150. Receipt 16's payment of 70 does not appear, because its receipt is left out.
        Sql("INSERT INTO pago (id, recibo_id, importe) VALUES (9600, 9600, 100), (9601, 9600, 50), (9602, 9601, 70)")
        Dim Frm = Abrir("ListadoCobranzas")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"15", "PEREZ ANA", "150"}, {CStr(Fila("Numero")), Fila("Cliente"), CDec(Fila("Importe")).ToString("0")})
        Frm.Close()
    End Sub

    ''' <summary>The balances of current accounts, deposits and credit, of the session's branch or the checked ones (none when none is checked), of the checked client categories (all when none is).</summary>
    <Fact>
    Public Sub SaldoCtaCtes_SaldoAnteriorYMovimientosPorSucursalYCategoria()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        ' Due in April, but its process is dated 5 March, so it counts as the period's debe.
        Linea(9601, 9601, 9600, 9600, 200, 0, #2024-04-01#)
        Linea(9602, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        ' GOMEZ's haber of 80 is on the SENIA account 9601, so it belongs to the deposits report,
        ' not the current-account one.
        Linea(9603, 9601, 9601, 9601, 0, 80, #2024-03-05#)
        ' A current-account debe of 40 on branch 2. The session's branch 1 leaves it out, which is
        ' why SaldoCreditoCtaCte shows only PEREZ.
        Linea(9604, 9601, 9600, 9601, 40, 0, #2024-03-05#, True, 2)
        Dim Frm = Abrir("SaldoCreditoCtaCte")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        ' PEREZ's balance before March is the 1000 of 20 February. In March the debe is 200 and
        ' the haber 300, so the balance is 1000 + 200 - 300 = 900.
        Assert.Equal({"1000", "200", "300", "900"}, {"SaldoAnterior", "Debe", "Haber", "Saldo"}.Select(Function(c) CDec(Fila(c)).ToString("0")))
        Frm.Close()

        Frm = Abrir("SeniasClientesSuc")
        Assert.Equal("Señas a Favor del Cliente", Frm.Text)
        ' All branches are checked; otherwise the deposit row would depend on which branch the
        ' list starts with checked.
        Tildar(CType(Control(Frm, "clbSucuraless"), CheckedListBox), Function(s) True)
        Pulsar(Frm)
        ' The only SENIA movement is GOMEZ's haber of 80, which gives a balance of -80. His debe
        ' of 40 is on the current account and does not enter here.
        Assert.Equal("-80", CDec(CType(Filas(Frm).Single, DataRow)("Saldo")).ToString("0"))
        ' Only category 9600 (MAYORISTA) is checked. GOMEZ is in 9601, so no row remains.
        Tildar(CType(Control(Frm, "clbClienteCat1"), CheckedListBox), Function(c) CType(c, cliente_categoria).id = 9600)
        Pulsar(Frm)
        Assert.Empty(Filas(Frm))
        ' Categories are cleared, which means all categories again. Branches are then cleared too,
        ' which means none, so the result is empty even with every category.
        Tildar(CType(Control(Frm, "clbClienteCat1"), CheckedListBox), Function(c) False)
        Tildar(CType(Control(Frm, "clbSucuraless"), CheckedListBox), Function(s) False)
        Pulsar(Frm)
        Assert.Empty(Filas(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub SaldoCreditoCtaCteSemana_SaldoPorSemana()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9601, 9600, 9600, 200, 0, #2024-04-01#)
        Linea(9602, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        Dim Frm = Abrir("SaldoCreditoCtaCteSemana")
        Pulsar(Frm)
        ' The weeks are expected to start on Monday: 5 March falls in the week of 4 March and 20
        ' March in that of 18 March. The 20 February process is before the period and gives no
        ' week.
        Assert.Equal({#2024-03-04#, #2024-03-18#}, Filas(Frm).Select(Function(r) CDate(CType(r, DataRow)("Semana"))).ToArray)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub VariacionVentasCtaCte_VentasPorMesYSuVariacion()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        ' The April-due 1500 on process 9601 is not conciliated, so March's sales are only GOMEZ's
        ' 300.
        Linea(9601, 9601, 9600, 9600, 1500, 0, #2024-04-01#, False)
        Linea(9602, 9602, 9600, 9601, 300, 0, #2024-04-01#)
        ' The period opens on 1 February so that February's 1000 is a month of its own to compare
        ' March with.
        Dim Frm = Abrir("VariacionVentasCtaCte", #2024-02-01#)
        Pulsar(Frm)
        Dim F = Filas(Frm).Cast(Of DataRow).ToList
        Assert.Equal({"2024-02", "2024-03"}, F.Select(Function(r) CStr(r("Mes"))).ToArray)
        ' The variation is a percentage of the previous month: (300 - 1000) / 1000 × 100 = -70.
        Assert.Equal(-70D, CDec(F(1)("Variacion")))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ClientesMovimientoCtaCte_DebeHaberYSaldoPorCliente()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9602, 9600, 9600, 0, 30, #2024-03-20#)
        ' GOMEZ's only movement is dated 20 February, before the period, so he gets no row.
        Linea(9602, 9600, 9600, 9601, 70, 0, #2024-02-20#)
        Dim Frm = Abrir("ClientesMovimientoCtaCte")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        ' PEREZ's March movements are debe 100 and haber 30, which gives a balance of 70.
        Assert.Equal({"PEREZ ANA", "70"}, {Fila("Cliente"), CDec(Fila("Saldo")).ToString("0")})
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ReportePlanillaCaja_IngresosYEgresosPorFormaDePago()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9601, 9601, 9600, 0, 30, #2024-03-05#)
        Linea(9602, 9602, 9600, 9600, 5, 0, #2024-03-20#)
        Linea(9603, 9601, 9600, 9600, 7, 0, #2024-03-05#, True, 2)
        ' The period is the single day of 5 March, so process 9602's 5 on 20 March stays out.
        Dim Frm = Abrir("ReportePlanillaCaja", #2024-03-05#, #2024-03-05#)
        Pulsar(Frm)
        ' One row per payment method on the session's branch. The CUENTA CORRIENTE account has
        ' debe 100, and the SEÑA account has haber 30, which shows as -30.
        Assert.Equal({"CUENTA CORRIENTE 100", "SEÑA -30"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) r("FormaPago") & " " & CDec(r("Saldo")).ToString("0")).ToArray)
        Todas(Frm)
        Pulsar(Frm)
        ' With "(TODAS)" the branch 2 debe of 7 joins the current account: 100 + 7 = 107.
        Assert.Equal({"CUENTA CORRIENTE 107", "SEÑA -30"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) r("FormaPago") & " " & CDec(r("Saldo")).ToString("0")).ToArray)
        Frm.Close()
    End Sub

    ''' <summary>The collapsible cash sheet of the session's branch, of the chosen branch, of "(TODAS)", and of the cash register.</summary>
    <Fact>
    Public Sub ReportePlanillaCajaColapsable_MovimientosDelPeriodoPorComprobante()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9601, 9601, 9600, 0, 30, #2024-03-05#)
        Linea(9602, 9602, 9600, 9600, 5, 0, #2024-03-20#)
        Linea(9603, 9601, 9600, 9600, 7, 0, #2024-03-05#, True, 2)
        ' The three forms are expected to give the same rows for the same data and period.
        For Each Nombre In {"ReportePlanillaCajaColapsable", "ReportePlanillaCajaColapsableSuc", "ReportePlanillaCajaColapsableCaja"}
            Dim Frm = Abrir(Nombre, #2024-03-05#, #2024-03-20#)
            Pulsar(Frm)
            ' The session's branch gives three movements: FC 2's debe 100, RC 1's 5 and FC 2's
            ' haber 30. Branch 2's 7 is not among them.
            Assert.Equal({"FC 2", "RC 1", "FC 2"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) CStr(r("Comprobante"))).ToArray)
            Todas(Frm)
            Pulsar(Frm)
            ' The haber line of FC 2 has no ingreso, so it shows 0. Branch 2's 7 appears only
            ' after "(TODAS)".
            Assert.Equal({"FC 2 100", "FC 2 7", "RC 1 5", "FC 2 0"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) r("Comprobante") & " " & CDec(r("Ingreso")).ToString("0")).ToArray)
            Frm.Close()
        Next
    End Sub

    ''' <summary>Prices include VAT: a purchase of 2 x 121 (21%) and 110.5 (10.5%) with a credit note of 48.4, a sale of 242 with a credit note of 121, and a sale of branch 2.</summary>
    <Fact>
    Public Sub LibrosIva_NetoEIvaPorAlicuotaYPorComprobante()
        Datos()
        ' Invoice 9604 is on branch 2, so the session's branch 1 leaves it out of both books.
        Sql("INSERT INTO factura (id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, anulado) VALUES " &
            "(9600, 9600, 1, '2024-03-05', 'COMPRA', 'A', '1', 0), (9601, 9600, 1, '2024-03-06', 'NC COMPRA', 'A', '2', 0), " &
            "(9602, 9601, 1, '2024-03-07', 'VENTA', 'B', '3', 0), (9603, 9601, 1, '2024-03-08', 'NOTA DE CREDITO', 'B', '4', 0), (9604, 9601, 2, '2024-03-08', 'VENTA', 'B', '5', 0)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES " &
            "(9600, 9600, 2, 121, 0, 21), (9601, 9600, 1, 110.5, 0, 10.5), (9602, 9601, 1, 48.4, 0, 21), (9603, 9602, 1, 242, 0, 21), (9604, 9603, 1, 121, 0, 21), (9605, 9604, 1, 999, 0, 21)")
        Dim Frm = Abrir("LibroComprasResumido")
        Pulsar(Frm)
        ' One row per rate, taking the net out of the VAT-inclusive price. At 10.5%, 110.5 / 1.105
        ' = 100 net plus 10.5 VAT. At 21%, 2 × 121 - 48.4 = 193.6, which splits into 160 net and
        ' 33.6 VAT; the credit note is subtracted.
        Assert.Equal({100D, 10.5D, 110.5D, 160D, 33.6D, 193.6D}, Filas(Frm).Cast(Of DataRow).SelectMany(Function(r) {"Neto", "Iva", "Total"}.Select(Function(c) Math.Round(CDec(r(c)), 2))).ToArray)
        Frm.Close()
        Frm = Abrir("LibroIvaVentaGenerico")
        Pulsar(Frm)
        ' One row per document: the sale of 242 splits into 200 + 42, and the credit note of 121
        ' gives -100 and -21.
        Assert.Equal({200D, 42D, 242D, -100D, -21D, -121D}, Filas(Frm).Cast(Of DataRow).SelectMany(Function(r) {"Neto", "Iva", "Total"}.Select(Function(c) Math.Round(CDec(r(c)), 2))).ToArray)
        Frm.Close()
    End Sub

    ''' <summary>An invoice of 100 paid in cash, a receipt of 40 and a delivery note of 3 x 10 to a client, of branch 1 in March; an invoice of 50 and a receipt of 20 of branch 2.</summary>
    Private Shared Sub Comprobantes()
        Datos()
        ' The EFECTIVO method of the summary tests. Its account 9662 is only named here; the
        ' ReporteGeneralVentas test creates it.
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9602, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9662, 1)")
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9610, 9600, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-00000010', 1, 0)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES (9610, 9610, 2, 50, 0, 21)")
        Sql("INSERT INTO pago (id, factura_id, forma_pago_id, importe) VALUES (9610, 9610, 9602, 100)")
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, sucursal_id, fechahora, conciliado, anulado) VALUES (9610, 15, 'X', 9601, 1, '2024-03-06 10:00', 1, 0)")
        Sql("INSERT INTO pago (id, recibo_id, forma_pago_id, importe) VALUES (9611, 9610, 9602, 40)")
        Sql("INSERT INTO remito (id, num_remito, fechahora, sucursal_origen_id, entidad_destino_id, usuario_id) VALUES (9610, 'R-7', '2024-03-07 09:00', 1, 9601, 1)")
        Sql("INSERT INTO remito_linea (id, remito_id, cantidad, precio, costo) VALUES (9610, 9610, 3, 10, 4)")
        ' Branch 2 is inserted so that the documents dated for it belong to a known branch.
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9612, 9601, 1, 2, '2024-03-06', 'VENTA', 'B', '0002-00000011', 1, 0)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES (9612, 9612, 1, 50, 0, 21)")
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, sucursal_id, fechahora, conciliado, anulado) VALUES (9611, 16, 'X', 9600, 2, '2024-03-07 10:00', 1, 0)")
        ' Each payment is tied to either an invoice or a receipt, with 0 in the other column.
        Sql("INSERT INTO pago (id, factura_id, recibo_id, forma_pago_id, importe) VALUES (9612, 9612, 0, 9602, 50), (9613, 0, 9611, 9602, 20)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ''' <summary>The summaries of the session's branch or of the chosen one ("(TODAS)": every branch), with the delivery notes' costs or not (the note's
    ''' total is its cost, 3 x 4, or 0; nothing collected); the short CargarDatos, with its default "AMBOS", loads the session branch's.</summary>
    <Fact>
    Public Sub ResumenComprobantes_FacturasRecibosYRemitosDelPeriodo()
        Comprobantes()
        For Each Nombre In {"ResumenComprobantes", "ResumenComprobantesSuc", "ResumenComprobantesCostosCaja", "ResumenComprobantesSucCostosCaja", "ResumenComprobantesAgrupado", "ResumenComprobantesAgrupadoSuc"}
            Dim Frm = Abrir(Nombre)
            If Nombre.Contains("Suc") Then Todas(Frm)
            ' Pulsar is expected to return no messages when the report loads normally.
            Assert.Empty(Pulsar(Frm))
            ' Receipts carry no name, which leaves two spaces between number and amount. The
            ' delivery note collects nothing, so its recaudado is 0. Only the "Suc" forms, after
            ' "(TODAS)", add branch 2's invoice of 50 and receipt of 20.
            Assert.Equal(If(Nombre.Contains("Suc"), {"VENTA/DEBITO B 0001-00000010 PEREZ, ANA 100", "VENTA/DEBITO B 0002-00000011 GOMEZ, LUIS 50", "RECIBO X 15  40", "RECIBO X 16  20", "REMITO CLIENTE R-7 GOMEZ, LUIS 0"},
                                                     {"VENTA/DEBITO B 0001-00000010 PEREZ, ANA 100", "RECIBO X 15  40", "REMITO CLIENTE R-7 GOMEZ, LUIS 0"}),
                         Filas(Frm, "ctbComprobantes").Select(Function(f) f.Comprobante & " " & f.Numero & " " & f.Nombre & " " & CDec(f.recaudado).ToString("0")).ToArray)
            ' The last row is the delivery note. Its Total is 12 in the costs and grouped variants
            ' and 0 in the two plain ones.
            Assert.Equal(If(Nombre = "ResumenComprobantes" OrElse Nombre = "ResumenComprobantesSuc", 0D, 12D), CDec(Filas(Frm, "ctbComprobantes").Last.Total))
            Frm.Close()
        Next
        Dim Rep As New rptResumenComprobantesCross
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, False)
        ' The crosstab is found by name through the report's items, searching nested ones, and its
        ' data source is read straight from it. The report has no form here.
        Assert.Equal({"VENTA/DEBITO B 0001-00000010 PEREZ, ANA 100", "RECIBO X 15  40", "REMITO CLIENTE R-7 GOMEZ, LUIS 0"},
                     CType(CType(Rep.Items.Find("ctbComprobantes", True)(0), Telerik.Reporting.DataItem).DataSource, IEnumerable).Cast(Of Object).Select(Function(f) f.Comprobante & " " & f.Numero & " " & f.Nombre & " " & CDec(f.recaudado).ToString("0")).ToArray)
    End Sub

    ''' <summary>A purchase without payments of its own gets the order 0 and no payment method; "(TODAS)" takes branch 2's invoice and receipt; the
    ''' form's default (conciliated) leaves out a sale not conciliated, which the short CargarDatos lists with its default "AMBOS" and alone with
    ''' "NO"; not real (regReal False) leaves no document, every one being real.</summary>
    <Fact>
    Public Sub ResumenComprobantesFormasPago_ComprobantesConSuFormaDePago()
        Comprobantes()
        ' A purchase without payment rows. It is expected as "COMPRA/DEBITO A" with an empty
        ' method, order 0 and amount 0.
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9611, 9600, 1, 1, '2024-03-05 12:00', 'COMPRA', 'A', '0005-00000099', 1, 0)")
        ' A sale of type C that is not conciliated (0). The form does not list it, but the short
        ' CargarDatos does.
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9613, 9601, 1, 1, '2024-03-08', 'VENTA', 'C', '0001-00000012', 0, 0)")
        For Each Nombre In {"ResumenComprobantesFormasPago", "ResumenComprobantesFormasPagoSuc"}
            Dim Frm = Abrir(Nombre)
            If Nombre.EndsWith("Suc") Then Todas(Frm)
            Assert.Empty(Pulsar(Frm))
            ' With "(TODAS)", branch 2's invoice of 50 and receipt of 20 join the rows.
            Assert.Equal(If(Nombre.EndsWith("Suc"), {"VENTA/DEBITO B EFECTIVO 1 100", "COMPRA/DEBITO A  0 0", "VENTA/DEBITO B EFECTIVO 1 50", "RECIBO X EFECTIVO 1 40", "RECIBO X EFECTIVO 1 20"},
                                                     {"VENTA/DEBITO B EFECTIVO 1 100", "COMPRA/DEBITO A  0 0", "RECIBO X EFECTIVO 1 40"}),
                         CType(Reporte(Frm).DataSource, IEnumerable).Cast(Of Object).Select(Function(f) f.v_Comprobante & " " & f.formaPago & " " & f.ordenFormaPago & " " & CDec(f.importePago).ToString("0")).ToArray)
            Frm.Close()
        Next
        Dim Rep As New rptResumenComprobantesFormasPago
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, False)
        ' The default "AMBOS" takes conciliated and non-conciliated documents alike, so sale C is
        ' added with no payment.
        Assert.Equal({"VENTA/DEBITO B EFECTIVO 1 100", "COMPRA/DEBITO A  0 0", "VENTA/DEBITO C  0 0", "RECIBO X EFECTIVO 1 40"},
                     CType(Rep.DataSource, IEnumerable).Cast(Of Object).Select(Function(f) f.v_Comprobante & " " & f.formaPago & " " & f.ordenFormaPago & " " & CDec(f.importePago).ToString("0")).ToArray)
        ' "NO" keeps only the documents that are not conciliated; the only one is sale C.
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, False, "NO")
        Assert.Equal({"VENTA/DEBITO C"}, CType(Rep.DataSource, IEnumerable).Cast(Of Object).Select(Function(f) CStr(f.v_Comprobante)).ToArray)
        ' The fifth argument False asks for documents that are not real. None of these documents
        ' is expected there, so the source is empty.
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, False, "AMBOS", False)
        Assert.Empty(CType(Rep.DataSource, IEnumerable))
    End Sub

    ''' <summary>The branches the report keeps in parSucursales reach the journal query as ids.</summary>
    <Fact>
    Public Sub ReporteGeneralVentas_AsientosDeLasVentasDeLaSucursal()
        Datos()
        Sql("DELETE FROM parametro WHERE nombre IN ('CUENTA INGRESOS VENTAS MERCADERIA', 'CUENTA COSTO MERCADERIA')")
        ' The sales account is set to 9663 and the cost account to 9664. SERVICIO SENA names
        ' service 9600, whose account is 9601.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA INGRESOS VENTAS MERCADERIA', '9663'), ('CUENTA COSTO MERCADERIA', '9664'), ('SERVICIO SENA', '9600')")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9662, 'CAJA'), (9663, 'VENTAS'), (9664, 'COSTO')")
        Sql("INSERT INTO servicio (id, descripcion, cuenta_id) VALUES (9600, 'SEÑA', 9601)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9602, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9662, 1)")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9620, 9601, 9600, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-00000020', 1, 0)")
        ' Cash debe of 121 on account 9662, the EFECTIVO method's account. The matching haber is
        ' on the sales account.
        Linea(9620, 9601, 9662, 9600, 121, 0, #2024-03-05#)
        Linea(9621, 9601, 9663, 9600, 0, 121, #2024-03-05#)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("ReporteGeneralVentas")
        Pulsar(Frm)
        ' Only the cash account's row gets a payment method name; the sales account 9663 has none.
        Assert.Equal({"9662 EFECTIVO", "9663 "}, Filas(Frm, "Crosstab2").Select(Function(f) f.cuenta_id & " " & f.forma_pago_nombre).ToArray)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub RetirosPersonales_RetirosDeLaCuentaDelParametro()
        Datos()
        ' The report reads its account from this parameter: 9650.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA_ANTICIPO_PERSONAL', '9650')")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9650, 'ANTICIPOS PERSONAL')")
        Linea(9650, 9601, 9650, 9600, 80, 0, #2024-03-05#)
        ' PEREZ's 20 on 20 February lies before the period.
        Linea(9651, 9600, 9650, 9600, 20, 0, #2024-02-20#)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        ' GOMEZ's haber of 30 before the period becomes the balance before the period that the
        ' assertions below expect.
        Linea(9652, 9600, 9650, 9601, 0, 30, #2024-02-20#)
        Linea(9653, 9601, 9650, 9601, 10, 0, #2024-03-05#)
        Dim Frm = Abrir("RetirosPersonales")
        Assert.Empty(Pulsar(Frm))
        Assert.Contains("PEREZ", Listado(Frm))
        ' GOMEZ's balance before the period, 30 in haber, opens his rows as a credit of 30 and carries on as -30.
        Assert.Contains("| Saldo Anterior | 9601 | GOMEZ, LUIS |  | -30,0000 | -30,0000 | 0 | 30,0000 |", Listado(Frm))
        ' GOMEZ's March debe of 10 takes the balance from -30 to -20.
        Assert.Contains("|  | 9601 | GOMEZ, LUIS |  | -20,0000 | 10,0000 | 10,0000 | 0,0000 |", Listado(Frm))
        Frm.Close()
        Frm = Abrir("RetirosPersonales", #2024-01-01#, #2024-01-31#)
        ' A period with no movements gives this message from Pulsar instead of an empty list.
        Assert.Equal({"No se encontraron resultados para la fecha indicada."}, Pulsar(Frm))
        Frm.Close()
    End Sub

    ''' <summary>
    ''' A cash sale of 100 + 21 VAT (cost 60) and a sale of 200 on the current account, with a receipt of 50 for it, in
    ''' March, by user 1 at branch 1, on a chart of accounts and the parameters that name its sales, cost and credit accounts.
    ''' </summary>
    Private Shared Sub Ventas()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (9690, 0, 'ACTIVO'), (9691, 0, 'PASIVO'), (9692, 0, 'RESULTADOS'), (9693, 0, 'EGRESOS'), (9700, 9690, 'CAJA'), (9702, 9690, 'CREDITOS POR VENTAS'), " &
            "(9701, 9702, 'DEUDORES POR VENTAS'), (9730, 9690, 'MERCADERIAS'), (9712, 9691, 'IVA DEBITO'), (9710, 9692, 'VENTAS'), (9711, 9710, 'ELECTRO'), (9720, 9693, 'COSTO MERCADERIA'), (9721, 9720, 'ELECTRO (COSTO)')")
        Sql("UPDATE cuenta SET tipo_cuenta = 4 WHERE id = 9693")
        Sql("INSERT INTO rubro (id, descripcion) VALUES (9700, 'ELECTRO')")
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA INGRESOS VENTAS MERCADERIA', '9710'), ('CUENTA COSTO MERCADERIA', '9720'), ('CUENTA MADRE VENTA A CREDITO', '9702')")
        Sql("INSERT INTO impuesto (id, nombre, tipo, valor, cuenta_id) VALUES (9700, 'IVA 21', 'DEBITO', 21, 9712)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9700, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9700, 1), (9701, 'CTA CTE', 'CTA CTE', 'CLIENTE', 9701, 2)")
        Sql("INSERT INTO proceso (id, fechahora, sucursal_id, usuario_id) VALUES (9700, '2024-03-05 10:00', 1, 1), (9701, '2024-03-06 10:00', 1, 1), (9702, '2024-03-10 10:00', 1, 1)")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES " &
            "(9700, 9700, 9600, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-00000001', 1), (9701, 9701, 9601, 1, 1, '2024-03-06', 'VENTA', 'B', '0001-00000002', 1)")
        ' The cash sale's line is 121 with VAT included, at cost 60. The credit sale is 2 × 100
        ' with no VAT.
        Sql("INSERT INTO factura_linea (id, factura_id, producto_stk_id, cantidad, precio, iva, costo) VALUES (9700, 9700, 1, 1, 121, 21, 60), (9701, 9701, 1, 2, 100, 0, 60)")
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, proceso_id, cliente_id, sucursal_id, usuario_id, fechahora) VALUES (9702, 30, 'X', 9702, 9601, 1, 1, '2024-03-10 10:00')")
        ' Each array holds id, process, account, debe and haber. Process 9700 is the cash sale,
        ' split into 121 cash, 100 sales, 21 VAT, 60 cost and 60 merchandise. Process 9701 is the
        ' 200 credit sale, and process 9702 is the receipt of 50.
        For Each L In {({9700, 9700, 9700, 121, 0}), ({9701, 9700, 9711, 0, 100}), ({9702, 9700, 9712, 0, 21}), ({9703, 9700, 9721, 60, 0}), ({9704, 9700, 9730, 0, 60}),
                       ({9705, 9701, 9701, 200, 0}), ({9706, 9701, 9711, 0, 200}), ({9707, 9702, 9700, 50, 0}), ({9708, 9702, 9701, 0, 50})}
            ' Only lines on the debtors' account 9701 carry a client (GOMEZ, 9601); every other
            ' line has entity 0.
            Linea(L(0), L(1), L(2), If(L(2) = 9701, 9601, 0), L(3), L(4), #2024-03-05#)
        Next
        Sql("UPDATE libro_diario SET adicionales = CONCAT('{""factura_linea_id"": ', proceso_id, '}') WHERE id IN (9701, 9706)")
        ' The cash and debtor lines take their account as forma_pago_id. Account 9700 gives
        ' EFECTIVO and account 9701 gives CTA CTE, since ids and accounts are equal.
        Sql("UPDATE libro_diario SET adicionales = CONCAT('{""forma_pago_id"": ', cuenta_id, '}') WHERE id IN (9700, 9705, 9707)")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    Private Shared Function Texto(ByVal Frm As FrmReportes, ByVal Nombre As String) As String
        ' The box is found by name anywhere in the report's items. Single throws unless exactly
        ' one TextBox has that name.
        Return CStr(CType(Reporte(Frm).Items.Find(Nombre, True).Single, Telerik.Reporting.TextBox).Value)
    End Function

    <Fact>
    Public Sub ReporteGeneralVentas_VentasYCobranzasPorFormaDePago()
        Ventas()
        Dim Frm = Abrir("ReporteGeneralVentas")
        Assert.Empty(Pulsar(Frm))
        ' The PRODUCTO rows are the sales lines: the cash sale's 121 and the credit sale's 200.
        Assert.Equal({"VENTA CONTADO 121", "VENTA CREDITO 200"}, Filas(Frm, "ctbFacturacion").Where(Function(r) r.imputa = "PRODUCTO").Select(Function(r) r.registro_tipo & " " & CDec(r.v_ImporteAcreedor).ToString("0")).ToArray)
        ' The PAGO rows are the cash taken at the cash sale and the 50 collected later, both in
        ' EFECTIVO.
        Assert.Equal({"CONTADO EFECTIVO 121", "COBRANZA EFECTIVO 50"}, Filas(Frm, "Crosstab3").Where(Function(r) r.imputa = "PAGO").Select(Function(r) r.registro_tipo & " " & r.forma_pago_nombre & " " & CDec(r.v_Importe).ToString("0")).ToArray)
        ' To collect: the credit sale's 200 minus the receipt's 50 is 150.
        Assert.EndsWith("150,00", Texto(Frm, "txtACobrar"))
        Frm.Close()
        ' Voided by another process, the sale on the current account is still a credit sale.
        Sql("UPDATE factura SET anulado = 9709 WHERE id = 9701")
        Frm = Abrir("ReporteGeneralVentas")
        Assert.Empty(Pulsar(Frm))
        ' The voided invoice is expected to change nothing in this listing.
        Assert.Equal({"VENTA CONTADO 121", "VENTA CREDITO 200"}, Filas(Frm, "ctbFacturacion").Where(Function(r) r.imputa = "PRODUCTO").Select(Function(r) r.registro_tipo & " " & CDec(r.v_ImporteAcreedor).ToString("0")).ToArray)
        Frm.Close()
    End Sub

    ''' <summary>Every user's sales, then (Vendedor) those of the session's user, the credit sale being user 2's.</summary>
    <Fact>
    Public Sub ReporteGeneralVentasDetalle_IngresosYCostoPorComprobanteYVendedor()
        Ventas()
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (2, 9601, 'luis')")
        Sql("UPDATE factura SET usuario_id = 2 WHERE id = 9701")
        ' Each case holds the form's name followed by the expected rows, one per registro_tipo
        ' with summed ingreso and cost. The cash sale's ingreso is 100 without VAT, at cost 60.
        ' The credit sale shows no cost because it has no cost journal lines.
        For Each Caso In {({"ReporteGeneralVentasDetalle", "VENTA CONTADO 100 60", "VENTA CREDITO 200 0"}), ({"ReporteGeneralVentasDetalleVendedor", "VENTA CONTADO 100 60"})}
            Dim Frm = Abrir(Caso(0))
            Assert.Empty(Pulsar(Frm))
            Assert.Equal(Caso.Skip(1).ToArray, Filas(Frm, "ctbFacturacion").GroupBy(Function(r) CStr(r.registro_tipo)).Select(Function(g) g.Key & " " & g.Sum(Function(r) CDec(r.ingreso)).ToString("0") & " " & g.Sum(Function(r) CDec(r.costo)).ToString("0")).ToArray)
            Frm.Close()
        Next
    End Sub

    ''' <summary>The totals of the sales whose process reaches the current account's counterpart (its ingreso); without the sales account parameter, its name.</summary>
    <Fact>
    Public Sub FacturadoRecaudado_TotalesFacturadoCostoYCobranzas()
        Ventas()
        ' The ingreso of the debtors' account is set to the ELECTRO sales account, which lets the
        ' credit sale's process count as credit billing.
        Sql("UPDATE cuenta SET ingreso = 9711 WHERE id = 9701")
        Dim Frm = Abrir("FacturadoRecaudado")
        Assert.Empty(Pulsar(Frm))
        ' Cash billing is 121 and credit billing 200, so the total is 321. The cost is 60 and
        ' collections are 50.
        Assert.Equal({"121,00", "200,00", "321,00", "60,00", "50,00"}, {"txtFactContado", "txtFactCred", "txtFactTotal", "txtCosto", "txtCobr"}.Select(Function(t) Texto(Frm, t)))
        Sql("DELETE FROM parametro WHERE nombre = 'CUENTA INGRESOS VENTAS MERCADERIA'")
        ' The same open form is run again, now without the sales account parameter, and Pulsar
        ' returns this message naming it.
        Assert.Equal({"Falta el parámetro CUENTA INGRESOS VENTAS MERCADERIA"}, Pulsar(Frm))
        Frm.Close()
    End Sub

    ''' <summary>A purchase invoice of 100 + 21 VAT whose VAT line is in March's purchase book; April has none.</summary>
    <Fact>
    Public Sub LibroComprasDetallado_NetoEIvaDeCadaComprobanteDelLibro()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO entidad (id, apellido, nombre, cuil) VALUES (9800, 'DISTRIBUIDORA SUR', '', '30-11111111-1')")
        Sql("INSERT INTO proveedor (id, entidad_id, razon_social, condicioniva) VALUES (9800, 9800, 'DISTRIBUIDORA SUR SA', 'RESPONSABLE INSCRIPTO')")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (9800, 0, 'MERCADERIA COMPRAS'), (9801, 0, 'IVA CREDITO FISCAL'), (9802, 0, 'PROVEEDORES')")
        Sql("INSERT INTO gasto_tipo (id, descripcion, cuenta_id) VALUES (9800, 'MERCADERIA', 9800)")
        Sql("INSERT INTO impuesto (id, nombre, tipo, valor, cuenta_id, orden) VALUES (9800, 'IVA 21', 'CREDITO', 21, 9801, 1)")
        Sql("INSERT INTO proceso (id, fechahora, sucursal_id) VALUES (9800, '2024-03-05 10:00', 1)")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (9800, 9800, 9800, 1, '2024-03-05', 'COMPRA', 'A', '0003-00000077')")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, iva) VALUES (9800, 9800, 1, 121, 21)")
        Linea(9800, 9800, 9800, 9800, 100, 0, #2024-03-05#)
        Linea(9801, 9800, 9801, 9800, 21, 0, #2024-03-05#)
        Linea(9802, 9800, 9802, 9800, 0, 121, #2024-03-05#)
        Sql("INSERT INTO libro_iva (id, periodo, tipo, sucursal_id) VALUES (9800, '2024-03-01', 'COMPRA', 1)")
        Sql("INSERT INTO libro_iva_linea (id, libro_iva_id, libro_diario_id) VALUES (9800, 9800, 9801)")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("LibroComprasDetallado")
        Assert.Empty(Pulsar(Frm))
        ' The expected rows are the VAT line (impuesto 21) and the merchandise line of the same
        ' process (neto 100). The supplier's haber of 121 gives no row.
        Assert.Equal({"FCC A 0003-00000077 DISTRIBUIDORA SUR SA IVA 0 21", "FCC A 0003-00000077 DISTRIBUIDORA SUR SA MERCADERIA COMPRAS 100 0"},
                     Filas(Frm, "ctbLibroIva").Select(Function(r) r.comprobante & " " & r.vEntidad & " " & CStr(r.Cuenta_Descripcion).Trim & " " & CDec(r.neto).ToString("0") & " " & CDec(r.impuesto).ToString("0")).ToArray)
        Assert.Equal(100D, CDec(Filas(Frm, "ctbLibroIva").First.totNeto))
        Frm.Close()
        ' The April book has no lines, so Pulsar returns this message.
        Frm = Abrir("LibroComprasDetallado", #2024-04-01#, #2024-04-30#)
        Assert.Equal({"No se han encontrado datos en este período de tiempo"}, Pulsar(Frm))
        Frm.Close()
    End Sub

    ''' <summary>Two sales of branch 1 at its point of sale 3 (121 and 242 with their VAT), a credit note of 121 and a sale of branch 2, in March: the company's book, branch 1's, and that of "(TODAS)", a branch of its own.</summary>
    <Fact>
    Public Sub LibroIvaVentaEmpresaYSuc_VentasConSuIvaPorSucursal()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9700, 'CAJA'), (9711, 'VENTAS'), (9712, 'IVA DEBITO')")
        Sql("INSERT INTO impuesto (id, nombre, tipo, valor, cuenta_id, orden) VALUES (9700, 'IVA 21', 'DEBITO', 21, 9712, 1)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id) VALUES (9700, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9700)")
        ' Branch 1 sells through point of sale 3 and branch 2 through point of sale 4, which
        ' matches their invoice number prefixes 0003 and 0004.
        Sql("INSERT INTO pto_vta (id, sucursal_id, nro, descripcion) VALUES (9700, 1, 3, 'MOSTRADOR'), (9701, 2, 4, 'NORTE')")
        Sql("INSERT INTO proceso (id, fechahora, sucursal_id) VALUES (9700, '2024-03-05', 1), (9701, '2024-03-06', 1), (9702, '2024-03-07', 2), (9703, '2024-03-08', 1)")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, sucursal_id, pto_vta_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES " &
            "(9700, 9700, 9600, 1, 9700, '2024-03-05', 'VENTA', 'B', '0003-00000001', 1), (9701, 9701, 9601, 1, 9700, '2024-03-06', 'VENTA', 'B', '0003-00000002', 1), (9702, 9702, 9601, 2, 9701, '2024-03-07', 'VENTA', 'B', '0004-00000001', 1), " &
            "(9703, 9703, 9600, 1, 9700, '2024-03-08', 'NOTA DE CREDITO', 'B', '0003-00000003', 1)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, iva) VALUES (9700, 9700, 1, 121, 21), (9701, 9701, 2, 121, 21), (9702, 9702, 5, 121, 21), (9703, 9703, 1, 121, 21)")
        For Each L In {({9700, 9700, 9700, 121, 0}), ({9701, 9700, 9711, 0, 100}), ({9702, 9700, 9712, 0, 21}), ({9703, 9701, 9700, 242, 0}), ({9704, 9701, 9711, 0, 200}), ({9705, 9701, 9712, 0, 42}),
                       ({9706, 9702, 9700, 605, 0}), ({9707, 9702, 9711, 0, 500}), ({9708, 9702, 9712, 0, 105}), ({9709, 9703, 9700, 0, 121}), ({9710, 9703, 9711, 100, 0}), ({9711, 9703, 9712, 21, 0})}
            ' Only process 9702's lines belong to branch 2.
            Linea(L(0), L(1), L(2), 0, L(3), L(4), #2024-03-05#, True, If(L(1) = 9702, 2, 1))
        Next
        ClsEnumerados.Instancia = New ClsEnumerados
        ' Each case gives the form, its expected total net and the VAT-line rows. For the company,
        ' 100 + 200 + 500 - 100 = 700. For branch 1, 100 + 200 - 100 = 200.
        For Each Caso In {({"LibroIvaVentaEmpresa", "$700,00", "0003-00000001 100 21", "0003-00000002 200 42", "0004-00000001 500 105", "0003-00000003 -100 -21"}),
                          ({"LibroIvaVentaSuc", "$200,00", "0003-00000001 100 21", "0003-00000002 200 42", "0003-00000003 -100 -21"})}
            Dim Frm = Abrir(Caso(0))
            Assert.Empty(Pulsar(Frm))
            Assert.Equal(Caso.Skip(2).ToArray, Filas(Frm, "Crosstab2").Where(Function(r) r.cuenta_id = 9712).Select(Function(r) r.nro_factura & " " & CDec(r.neto).ToString("0") & " " & CDec(r.impuesto).ToString("0")).ToArray)
            Assert.EndsWith(Caso(1), Texto(Frm, "txtTotalNeto"))
            Assert.DoesNotContain("Error al procesar", Listado(Frm))
            ' The first 13 characters are the invoice number, which must appear in the listing.
            Assert.All(Caso.Skip(2), Sub(F) Assert.Contains(F.Substring(0, 13), Listado(Frm)))
            Frm.Close()
        Next
        Dim FrmSuc = Abrir("LibroIvaVentaSuc")
        ' Choosing "(TODAS)" on the branch form makes it cover every branch. Branch 2's sale of
        ' 500 then brings the total net to 700.
        CType(Control(FrmSuc, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of ComboBox).Single(Function(c) TypeOf c.SelectedItem Is sucursal).SelectedIndex = 0
        Assert.Empty(Pulsar(FrmSuc))
        Assert.EndsWith("$700,00", Texto(FrmSuc, "txtTotalNeto"))
        Assert.Contains("0004-00000001", Listado(FrmSuc))
        FrmSuc.Close()
    End Sub

End Class
