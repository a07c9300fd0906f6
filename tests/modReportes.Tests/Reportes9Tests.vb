Imports modEntities
Imports modReportes

''' <summary>The reports of FrmReportes.9 that src/ lacked, through their CargarDatos on rows in MariaDB (until FrmReportes builds).</summary>
Public Class Reportes9Tests

    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    ''' <summary>Two clients (9600, 9601) of category 9600/9601, a CTA CTE and a SENIA method, one process a day.</summary>
    Private Shared Sub Datos()
        Limpiar()
        Mapeo.Ejecutar(Conn, "INSERT INTO entidad (id, apellido, nombre) VALUES (9600, 'PEREZ', 'ANA'), (9601, 'GOMEZ', 'LUIS')")
        Mapeo.Ejecutar(Conn, "INSERT INTO cliente_cliente_cat (id, entidad_id, cliente_categoria_id) VALUES (9600, 9600, 9600), (9601, 9601, 9601)")
        Mapeo.Ejecutar(Conn, "INSERT INTO forma_pago (id, nombre, tipo, aplicable, cuenta_id, orden) VALUES (9600, 'CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 9600, 1), (9601, 'SEÑA', 'SENIA', 'CLIENTE', 9601, 2)")
        Mapeo.Ejecutar(Conn, "INSERT INTO proceso (id, fechahora, comprobante) VALUES (9600, '2024-02-20 10:00', 'FC 1'), (9601, '2024-03-05 11:00', 'FC 2'), (9602, '2024-03-20 12:00', 'RC 1')")
    End Sub

    Private Shared Sub Linea(ByVal id As Integer, ByVal proceso_id As Integer, ByVal cuenta_id As Integer, ByVal entidad_id As Integer, ByVal debe As Decimal, ByVal haber As Decimal,
                             ByVal vencimiento As Date, Optional ByVal conciliado As Boolean = True, Optional ByVal sucursal_id As Integer = 1)
        Mapeo.Ejecutar(Conn, "INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                       id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, conciliado)
    End Sub

    Private Shared Sub Limpiar()
        For Each T In {"libro_diario", "proceso", "forma_pago", "cliente_cliente_cat", "entidad", "recibo", "pago", "factura", "factura_linea"}
            Mapeo.Ejecutar(Conn, "DELETE FROM " & T & " WHERE id>=9600 AND id<9700")
        Next
    End Sub

    Private Shared Function Filas(ByVal Rep As RptListado) As DataRowCollection
        Return DirectCast(DirectCast(Rep.Items.Find("tblDatos", True).Single(), Telerik.Reporting.Table).DataSource, DataTable).Rows
    End Function

    <Fact>
    Public Sub DeudasVencidas_SaldoDeLoVencidoALaFechaPorCliente()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        Linea(9602, 9601, 9600, 9601, 500, 0, #2024-04-10#)
        Linea(9603, 9601, 9600, 9600, 50, 0, #2024-03-05#, False)
        Dim Rep As New rptDeudasVencidas
        Rep.CargarDatos(True, #2024-03-31#)
        Assert.Equal(1, Filas(Rep).Count)
        Assert.Equal("PEREZ ANA", Filas(Rep)(0)("Cliente"))
        Assert.Equal(700D, CDec(Filas(Rep)(0)("Deuda")))
        Rep.CargarDatos(Nothing, #2024-03-31#)
        Assert.Equal(750D, CDec(Filas(Rep)(0)("Deuda")))
        Assert.Contains("PEREZ ANA | ", Telerik.Reporting.Processing.ReportProcessor.Listar(Rep))
        Limpiar()
    End Sub

    <Fact>
    Public Sub ListadoCobranzas_RecibosDelPeriodoConSusPagos()
        Datos()
        Mapeo.Ejecutar(Conn, "INSERT INTO recibo (id, nro_recibo, tipo, cliente_id, fechahora, conciliado, anulado) VALUES (9600, 15, 'X', 9600, '2024-03-05 10:00', 1, 0), (9601, 16, 'X', 9601, '2024-03-06', 0, 0), (9602, 17, 'X', 9601, '2024-03-07', 1, 1), (9603, 18, 'X', 9601, '2024-04-07', 1, 0)")
        Mapeo.Ejecutar(Conn, "INSERT INTO pago (id, recibo_id, importe) VALUES (9600, 9600, 100), (9601, 9600, 50), (9602, 9601, 70)")
        Dim Rep As New rptListadodeCobranzas
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, Nothing)
        Assert.Equal({15L, 16L}, Filas(Rep).Cast(Of DataRow).Select(Function(r) CLng(r("Numero"))).ToArray)
        Assert.Equal(150D, CDec(Filas(Rep)(0)("Importe")))
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, False)
        Assert.Equal("GOMEZ LUIS", Filas(Rep).Cast(Of DataRow).Single()("Cliente"))
        Limpiar()
    End Sub

    <Fact>
    Public Sub SaldoCtaCtes_SaldoAnteriorYMovimientosPorTipoYCategoria()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9601, 9600, 9600, 200, 0, #2024-04-01#)
        Linea(9602, 9602, 9600, 9600, 0, 300, #2024-03-20#)
        Linea(9603, 9601, 9601, 9601, 0, 80, #2024-03-05#)
        Linea(9604, 9601, 9600, 9601, 40, 0, #2024-03-05#, True, 2)
        Dim Suc1 As New List(Of sucursal) From {New sucursal With {.id = 1}}
        Dim Rep As New rptSaldoCtaCtes(ClsVariablesSesion.Instancia)
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, Suc1, Nothing, True, False, False, New List(Of cliente_categoria))
        Dim F = Filas(Rep).Cast(Of DataRow).Single()
        Assert.Equal({1000D, 200D, 300D, 900D}, {CDec(F("SaldoAnterior")), CDec(F("Debe")), CDec(F("Haber")), CDec(F("Saldo"))})
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, Suc1, Nothing, False, True, False, New List(Of cliente_categoria))
        Assert.Equal(-80D, CDec(Filas(Rep).Cast(Of DataRow).Single()("Saldo")))
        Assert.Contains("txtTitulo: Señas a Favor del Cliente", Telerik.Reporting.Processing.ReportProcessor.Listar(Rep))
        Rep.CargarDatos(#2024-03-01#, #2024-03-31#, Suc1, Nothing, True, False, False, New List(Of cliente_categoria) From {New cliente_categoria With {.id = 9601}})
        Assert.Equal(0, Filas(Rep).Count)

        Dim Semana As New rptSaldoCtaCteSemana
        Semana.CargarDatos(#2024-03-01#, #2024-03-31#, Suc1, Nothing, True, False, False, Nothing)
        Assert.Equal({#2024-03-04#, #2024-03-18#}, Filas(Semana).Cast(Of DataRow).Select(Function(r) CDate(r("Semana"))).ToArray)
        Limpiar()
    End Sub

    <Fact>
    Public Sub VariacionMensualVentaCtaCte_VentasPorMesYSuVariacion()
        Datos()
        Linea(9600, 9600, 9600, 9600, 1000, 0, #2024-03-01#)
        Linea(9601, 9601, 9600, 9600, 1500, 0, #2024-04-01#, False)
        Linea(9602, 9602, 9600, 9601, 300, 0, #2024-04-01#)
        Dim Rep As New rptVariacionMensualVentaCtaCte(ClsVariablesSesion.Instancia)
        Rep.CargarDatos(#2024-02-01#, #2024-03-31#, "AMBAS")
        Assert.Equal({"2024-02", "2024-03"}, Filas(Rep).Cast(Of DataRow).Select(Function(r) CStr(r("Mes"))).ToArray)
        Assert.Equal(80D, CDec(Filas(Rep)(1)("Variacion")))
        Rep.CargarDatos(#2024-02-01#, #2024-03-31#, "SI")
        Assert.Equal(-70D, CDec(Filas(Rep)(1)("Variacion")))
        Limpiar()
    End Sub

    <Fact>
    Public Sub PlanillaCaja_IngresosYEgresosPorFormaDePago()
        Datos()
        Linea(9600, 9601, 9600, 9600, 100, 0, #2024-03-05#)
        Linea(9601, 9601, 9601, 9600, 0, 30, #2024-03-05#)
        Linea(9602, 9602, 9600, 9600, 5, 0, #2024-03-20#)
        Linea(9603, 9601, 9600, 9600, 7, 0, #2024-03-05#, True, 2)
        Dim Suc As New sucursal With {.id = 1, .nombre = "CENTRO"}
        Dim Rep As New rptPlanillaCaja(ClsVariablesSesion.Instancia)
        Rep.CargarDatos(#2024-03-05#, #2024-03-05#, Nothing, Suc)
        Assert.Equal({"CUENTA CORRIENTE", "SEÑA"}, Filas(Rep).Cast(Of DataRow).Select(Function(r) CStr(r("FormaPago"))).ToArray)
        Assert.Equal({100D, -30D}, Filas(Rep).Cast(Of DataRow).Select(Function(r) CDec(r("Saldo"))).ToArray)

        Dim Col As New rptPlanillaCajaColapsable(ClsVariablesSesion.Instancia)
        Col.CargarDatos(#2024-03-05 10:30#, #2024-03-20 11:00#, Nothing, Suc, 0, True)
        Assert.Equal({"FC 2", "FC 2"}, Filas(Col).Cast(Of DataRow).Select(Function(r) CStr(r("Comprobante"))).ToArray)
        Col.CargarDatos(#2024-03-05 10:30#, #2024-03-20 11:00#, Nothing, Suc, 0, False)
        Assert.Equal(3, Filas(Col).Count)
        Limpiar()
    End Sub

    <Fact>
    Public Sub LibrosIva_NetoEIvaPorAlicuotaYPorComprobante()
        Datos()
        Mapeo.Ejecutar(Conn, "INSERT INTO factura (id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, anulado) VALUES " &
                       "(9600, 9600, 1, '2024-03-05', 'COMPRA', 'A', '1', 0), (9601, 9600, 1, '2024-03-06', 'NC COMPRA', 'A', '2', 0), " &
                       "(9602, 9601, 1, '2024-03-07', 'VENTA', 'B', '3', 0), (9603, 9601, 1, '2024-03-08', 'NOTA DE CREDITO', 'B', '4', 0), (9604, 9601, 2, '2024-03-08', 'VENTA', 'B', '5', 0)")
        Mapeo.Ejecutar(Conn, "INSERT INTO factura_linea (id, factura_id, cantidad, precio, bonificacion, iva) VALUES " &
                       "(9600, 9600, 2, 100, 0, 21), (9601, 9600, 1, 50, 0, 10.5), (9602, 9601, 1, 40, 0, 21), (9603, 9602, 1, 200, 0, 21), (9604, 9603, 1, 100, 0, 21), (9605, 9604, 1, 999, 0, 21)")
        Dim Compras As New rptLibroIvaCompraResumen(ClsVariablesSesion.Instancia)
        Compras.CargarDatos(#2024-03-01#, #2024-03-31#)
        Assert.Equal({50D, 160D}, Filas(Compras).Cast(Of DataRow).Select(Function(r) CDec(r("Neto"))).ToArray)
        Assert.Equal(33.6D, CDec(Filas(Compras)(1)("Iva")))

        Dim Ventas As New RptLibroIVAVentaCrossPrestamos(ClsVariablesSesion.Instancia)
        Ventas.CargarDatos(#2024-03-01#, #2024-03-31#, New sucursal With {.id = 1, .nombre = "CENTRO"})
        Assert.Equal({242D, -121D}, Filas(Ventas).Cast(Of DataRow).Select(Function(r) CDec(r("Total"))).ToArray)
        Limpiar()
    End Sub

End Class
