Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The reports of FrmReportes.9 through the form as the start opens it, on rows in MariaDB.</summary>
Public Class Reportes9Tests

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>Two clients (9600, 9601) of category 9600/9601, a CTA CTE and a SENIA method, one process a day.</summary>
    Private Shared Sub Datos()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        For Each T In {"libro_diario", "proceso", "forma_pago", "cliente_cliente_cat", "entidad", "recibo", "pago", "factura", "factura_linea", "cuenta", "remito", "remito_linea", "pto_vta"}
            Sql("DELETE FROM " & T & " WHERE id>=9600 AND id<9700")
        Next
        Sql("DELETE FROM parametro WHERE nombre IN ('CUENTA_ANTICIPO_PERSONAL', 'SERVICIO SENA')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        Sql("DELETE FROM cliente_categoria WHERE id IN (9600, 9601)")
        Sql("INSERT INTO cliente_categoria (id, categoria) VALUES (9600, 'MAYORISTA'), (9601, 'MINORISTA')")
        Sql("INSERT INTO cliente_cliente_cat (id, entidad_id, cliente_categoria_id) VALUES (9600, 9600, 9600), (9601, 9601, 9601)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9600, 'CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 9600, 1), (9601, 'SEÑA', 'SENIA', 'CLIENTE', 9601, 2)")
        Sql("INSERT INTO proceso (id, fechahora, comprobante) VALUES (9600, '2024-02-20 10:00', 'FC 1'), (9601, '2024-03-05 11:00', 'FC 2'), (9602, '2024-03-20 12:00', 'RC 1')")
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    Private Shared Sub Linea(ByVal id As Integer, ByVal proceso_id As Integer, ByVal cuenta_id As Integer, ByVal entidad_id As Integer, ByVal debe As Decimal, ByVal haber As Decimal,
                             ByVal vencimiento As Date, Optional ByVal conciliado As Boolean = True, Optional ByVal sucursal_id As Integer = 1)
        Sql("INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
            id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado)
    End Sub

    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#, Optional ByVal Hasta As Date = #2024-03-31#) As FrmReportes
        Return Formulario.Abrir(Nombre, Desde, Hasta)
    End Function

    Private Shared Sub Tildar(ByVal Lista As CheckedListBox, ByVal Condicion As Func(Of Object, Boolean))
        For i = 0 To Lista.Items.Count - 1
            Lista.SetItemChecked(i, Condicion(Lista.Items(i)))
        Next
    End Sub

    <Fact>
    Public Sub DeudasVencidas_SaldoDeLoVencidoALaFechaPorCliente()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        Linea(9602, 9601, 9600, 9601, 500, 0, #2024-04-10#)
        Linea(9603, 9601, 9600, 9600, 50, 0, #2024-03-05#, False)
        Dim Frm = Abrir("DeudasVencidas")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"PEREZ ANA", "700"}, {Fila("Cliente"), CDec(Fila("Deuda")).ToString("0")})
        Assert.Contains("PEREZ ANA | ", Listado(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ListadoCobranzas_RecibosDelPeriodoConSusPagos()
        Datos()
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, fechahora, conciliado, anulado) VALUES (9600, 15, 'X', 9600, '2024-03-05 10:00', 1, 0), (9601, 16, 'X', 9601, '2024-03-06', 0, 0), (9602, 17, 'X', 9601, '2024-03-07', 1, 1), (9603, 18, 'X', 9601, '2024-04-07', 1, 0)")
        Sql("INSERT INTO pago (id, recibo_id, importe) VALUES (9600, 9600, 100), (9601, 9600, 50), (9602, 9601, 70)")
        Dim Frm = Abrir("ListadoCobranzas")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"15", "PEREZ ANA", "150"}, {CStr(Fila("Numero")), Fila("Cliente"), CDec(Fila("Importe")).ToString("0")})
        Frm.Close()
    End Sub

    ''' <summary>The balances of current accounts, deposits and credit, of the session's branch or the checked ones, of the checked client categories.</summary>
    <Fact>
    Public Sub SaldoCtaCtes_SaldoAnteriorYMovimientosPorSucursalYCategoria()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9601, 9600, 9600, 200, 0, #2024-04-01#)
        Linea(9602, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        Linea(9603, 9601, 9601, 9601, 0, 80, #2024-03-05#)
        Linea(9604, 9601, 9600, 9601, 40, 0, #2024-03-05#, True, 2)
        Dim Frm = Abrir("SaldoCreditoCtaCte")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"1000", "200", "300", "900"}, {"SaldoAnterior", "Debe", "Haber", "Saldo"}.Select(Function(c) CDec(Fila(c)).ToString("0")))
        Frm.Close()

        Frm = Abrir("SeniasClientesSuc")
        Assert.Equal("Señas a Favor del Cliente", Frm.Text)
        Tildar(CType(Control(Frm, "clbSucuraless"), CheckedListBox), Function(s) True)
        Pulsar(Frm)
        Assert.Equal("-80", CDec(CType(Filas(Frm).Single, DataRow)("Saldo")).ToString("0"))
        Tildar(CType(Control(Frm, "clbClienteCat1"), CheckedListBox), Function(c) CType(c, cliente_categoria).id = 9600)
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
        Assert.Equal({#2024-03-04#, #2024-03-18#}, Filas(Frm).Select(Function(r) CDate(CType(r, DataRow)("Semana"))).ToArray)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub VariacionVentasCtaCte_VentasPorMesYSuVariacion()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9601, 9600, 9600, 1500, 0, #2024-04-01#, False)
        Linea(9602, 9602, 9600, 9601, 300, 0, #2024-04-01#)
        Dim Frm = Abrir("VariacionVentasCtaCte", #2024-02-01#)
        Pulsar(Frm)
        Dim F = Filas(Frm).Cast(Of DataRow).ToList
        Assert.Equal({"2024-02", "2024-03"}, F.Select(Function(r) CStr(r("Mes"))).ToArray)
        Assert.Equal(-70D, CDec(F(1)("Variacion")))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ClientesMovimientoCtaCte_DebeHaberYSaldoPorCliente()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9602, 9600, 9600, 0, 30, #2024-03-20#)
        Linea(9602, 9600, 9600, 9601, 70, 0, #2024-02-20#)
        Dim Frm = Abrir("ClientesMovimientoCtaCte")
        Pulsar(Frm)
        Dim Fila = CType(Filas(Frm).Single, DataRow)
        Assert.Equal({"PEREZ ANA", "70"}, {Fila("Cliente"), CDec(Fila("Saldo")).ToString("0")})
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ReportePlanillaCaja_IngresosYEgresosPorFormaDePago()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9601, 9601, 9600, 0, 30, #2024-03-05#)
        Linea(9602, 9602, 9600, 9600, 5, 0, #2024-03-20#)
        Dim Frm = Abrir("ReportePlanillaCaja", #2024-03-05#, #2024-03-05#)
        Pulsar(Frm)
        Assert.Equal({"CUENTA CORRIENTE 100", "SEÑA -30"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) r("FormaPago") & " " & CDec(r("Saldo")).ToString("0")).ToArray)
        Frm.Close()
    End Sub

    ''' <summary>The collapsible cash sheet of the session's branch, of the chosen branch, and of the cash register.</summary>
    <Fact>
    Public Sub ReportePlanillaCajaColapsable_MovimientosDelPeriodoPorComprobante()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9601, 9601, 9600, 0, 30, #2024-03-05#)
        Linea(9602, 9602, 9600, 9600, 5, 0, #2024-03-20#)
        Linea(9603, 9601, 9600, 9600, 7, 0, #2024-03-05#, True, 2)
        For Each Nombre In {"ReportePlanillaCajaColapsable", "ReportePlanillaCajaColapsableSuc", "ReportePlanillaCajaColapsableCaja"}
            Dim Frm = Abrir(Nombre, #2024-03-05#, #2024-03-20#)
            Pulsar(Frm)
            Assert.Equal({"FC 2", "RC 1", "FC 2"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) CStr(r("Comprobante"))).ToArray)
            Frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub LibrosIva_NetoEIvaPorAlicuotaYPorComprobante()
        Datos()
        Sql("INSERT INTO factura (id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, anulado) VALUES " &
            "(9600, 9600, 1, '2024-03-05', 'COMPRA', 'A', '1', 0), (9601, 9600, 1, '2024-03-06', 'NC COMPRA', 'A', '2', 0), " &
            "(9602, 9601, 1, '2024-03-07', 'VENTA', 'B', '3', 0), (9603, 9601, 1, '2024-03-08', 'NOTA DE CREDITO', 'B', '4', 0), (9604, 9601, 2, '2024-03-08', 'VENTA', 'B', '5', 0)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES " &
            "(9600, 9600, 2, 100, 0, 21), (9601, 9600, 1, 50, 0, 10.5), (9602, 9601, 1, 40, 0, 21), (9603, 9602, 1, 200, 0, 21), (9604, 9603, 1, 100, 0, 21), (9605, 9604, 1, 999, 0, 21)")
        Dim Frm = Abrir("LibroComprasResumido")
        Pulsar(Frm)
        Assert.Equal({"50 5", "160 34"}, Filas(Frm).Cast(Of DataRow).Select(Function(r) CDec(r("Neto")).ToString("0") & " " & CDec(r("Iva")).ToString("0")).ToArray)
        Frm.Close()
        Frm = Abrir("LibroIvaVentaGenerico")
        Pulsar(Frm)
        Assert.Equal({242D, -121D}, Filas(Frm).Cast(Of DataRow).Select(Function(r) CDec(r("Total"))).ToArray)
        Frm.Close()
    End Sub

    ''' <summary>An invoice of 100 paid in cash, a receipt of 40 and a delivery note of 3 x 10 to a client, of branch 1 in March.</summary>
    Private Shared Sub Comprobantes()
        Datos()
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9602, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9662, 1)")
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9610, 9600, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-00000010', 1, 0)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES (9610, 9610, 2, 50, 0, 21)")
        Sql("INSERT INTO pago (id, factura_id, forma_pago_id, importe) VALUES (9610, 9610, 9602, 100)")
        Sql("INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, sucursal_id, fechahora, conciliado, anulado) VALUES (9610, 15, 'X', 9601, 1, '2024-03-06 10:00', 1, 0)")
        Sql("INSERT INTO pago (id, recibo_id, forma_pago_id, importe) VALUES (9611, 9610, 9602, 40)")
        Sql("INSERT INTO remito (id, num_remito, fechahora, sucursal_origen_id, entidad_destino_id, usuario_id) VALUES (9610, 'R-7', '2024-03-07 09:00', 1, 9601, 1)")
        Sql("INSERT INTO remito_linea (id, remito_id, cantidad, precio, costo) VALUES (9610, 9610, 3, 10, 4)")
    End Sub

    ''' <summary>The summaries of the session's branch or of the chosen one, with the delivery notes' costs or not.</summary>
    <Fact>
    Public Sub ResumenComprobantes_FacturasRecibosYRemitosDelPeriodo()
        Comprobantes()
        For Each Nombre In {"ResumenComprobantes", "ResumenComprobantesSuc", "ResumenComprobantesCostosCaja", "ResumenComprobantesSucCostosCaja", "ResumenComprobantesAgrupado", "ResumenComprobantesAgrupadoSuc"}
            Dim Frm = Abrir(Nombre)
            Assert.Empty(Pulsar(Frm))
            Assert.Equal({"VENTA/DEBITO B 0001-00000010 PEREZ, ANA 100", "RECIBO X 15  40", "REMITO CLIENTE R-7 GOMEZ, LUIS 30"},
                         Filas(Frm, "ctbComprobantes").Select(Function(f) f.Comprobante & " " & f.Numero & " " & f.Nombre & " " & CDec(f.TotalPagos).ToString("0")).ToArray)
            Frm.Close()
        Next
    End Sub

    ''' <summary>A purchase without payments of its own gets the order 0 and no payment method.</summary>
    <Fact>
    Public Sub ResumenComprobantesFormasPago_ComprobantesConSuFormaDePago()
        Comprobantes()
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9611, 9600, 1, 1, '2024-03-05 12:00', 'COMPRA', 'A', '0005-00000099', 1, 0)")
        For Each Nombre In {"ResumenComprobantesFormasPago", "ResumenComprobantesFormasPagoSuc"}
            Dim Frm = Abrir(Nombre)
            Assert.Empty(Pulsar(Frm))
            Assert.Equal({"VENTA/DEBITO B EFECTIVO 1 100", "COMPRA/DEBITO A  0 0", "RECIBO X EFECTIVO 1 40"},
                         CType(Reporte(Frm).DataSource, IEnumerable).Cast(Of Object).Select(Function(f) f.v_Comprobante & " " & f.formaPago & " " & f.ordenFormaPago & " " & CDec(f.importePago).ToString("0")).ToArray)
            Frm.Close()
        Next
    End Sub

    ''' <summary>The branches the report keeps in parSucursales reach the journal query as ids.</summary>
    <Fact>
    Public Sub ReporteGeneralVentas_AsientosDeLasVentasDeLaSucursal()
        Datos()
        Sql("DELETE FROM parametro WHERE nombre IN ('CUENTA INGRESOS VENTAS MERCADERIA', 'CUENTA COSTO MERCADERIA')")
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA INGRESOS VENTAS MERCADERIA', '9663'), ('CUENTA COSTO MERCADERIA', '9664'), ('SERVICIO SENA', '9600')")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9662, 'CAJA'), (9663, 'VENTAS'), (9664, 'COSTO')")
        Sql("INSERT INTO servicio (id, descripcion, cuenta_id) VALUES (9600, 'SEÑA', 9601)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9602, 'EFECTIVO', 'EFECTIVO', 'CLIENTE', 9662, 1)")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado, anulado) VALUES (9620, 9601, 9600, 1, 1, '2024-03-05', 'VENTA', 'B', '0001-00000020', 1, 0)")
        Linea(9620, 9601, 9662, 9600, 121, 0, #2024-03-05#)
        Linea(9621, 9601, 9663, 9600, 0, 121, #2024-03-05#)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("ReporteGeneralVentas")
        Pulsar(Frm)
        Assert.Equal({"9662 EFECTIVO", "9663 "}, Filas(Frm, "Crosstab2").Select(Function(f) f.cuenta_id & " " & f.forma_pago_nombre).ToArray)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub RetirosPersonales_RetirosDeLaCuentaDelParametro()
        Datos()
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA_ANTICIPO_PERSONAL', '9650')")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9650, 'ANTICIPOS PERSONAL')")
        Linea(9650, 9601, 9650, 9600, 80, 0, #2024-03-05#)
        Linea(9651, 9600, 9650, 9600, 20, 0, #2024-02-20#)
        Dim Frm = Abrir("RetirosPersonales")
        Assert.Empty(Pulsar(Frm))
        Assert.Contains("PEREZ", Listado(Frm))
        Frm.Close()
        Frm = Abrir("RetirosPersonales", #2024-01-01#, #2024-01-31#)
        Assert.Equal({"No se encontraron resultados para la fecha indicada."}, Pulsar(Frm))
        Frm.Close()
    End Sub

End Class
