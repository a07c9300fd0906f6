Imports System.Reflection
Imports System.Windows.Forms
Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The screens and public classes that other modules of the ERP call, on rows inserted in MariaDB.</summary>
Public Class PublicasTests

    ''' <summary>
    ''' This id serves as both the entidad id and the client's entidad_id. Preparar deletes it
    ''' before each reuse, so reruns on the same database hit no duplicate keys.
    ''' </summary>
    Private Const Cliente As Integer = 992601

    ''' <summary>
    ''' Callers use the returned number as the id of the row just inserted, so each INSERT here also
    ''' supplies the id that later rows refer to.
    ''' </summary>
    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The client 992601 and the branch's entity 992600, then the session on the start's rows.</summary>
    Private Shared Sub Preparar()
        ' The session is started once to get a connection. Branch 1 is then pointed at the new
        ' entity, and the session is started again so that what it loads at start sees that
        ' entity.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM entidad WHERE id = 992600")
        Sql("INSERT INTO entidad (id, apellido, domicilio) VALUES (992600, 'SUCURSAL', 'SAN MARTIN 100')")
        Sql("UPDATE sucursal SET entidad_id = 992600 WHERE id = 1")
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Deleting before inserting keeps the fixed id free on every run.
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        Sql("DELETE FROM cliente WHERE entidad_id = @p0", Cliente)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'JUAN')", Cliente)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
    End Sub

    ''' <summary>A currency, one note of Denominacion in it, and its movement of Tipo in the operation Proceso.</summary>
    Private Shared Sub Billete(Proceso As Integer, Moneda As Integer, Denominacion As Decimal, Serie As String, Tipo As String)
        ' The note's generated id links its movement. Tipo, INGRESO or EGRESO, is what the invoice
        ' report keeps or drops a note by.
        Dim id = Sql("INSERT INTO billete (moneda_id, denominacion, nro_serie) VALUES (@p0, @p1, @p2)", Moneda, Denominacion, Serie)
        Sql("INSERT INTO billete_movimiento (billete_id, proceso_id, tipo) VALUES (@p0, @p1, @p2)", id, Proceso, Tipo)
    End Sub

    ' The notes received for an invoice: the client, the amount in words per currency and one cell per note; the company
    ' without start of activities prints it blank.
    <Fact>
    Public Sub ConsultaReportsBilletesDeUnaFactura()
        Preparar()
        Dim Moneda = Sql("INSERT INTO moneda (nombre, simbolo) VALUES ('PESOS', '$')")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo) VALUES (@p0, @p1, 1, 1, '2016-09-10', 'VENTA')", Proceso, Cliente)
        ' The two incoming notes, 100 and 20, sum to 120, which is the amount spelled out as
        ' "ciento veinte". The outgoing 10 is not part of it.
        Billete(Proceso, Moneda, 100, "A001", "INGRESO")
        Billete(Proceso, Moneda, 20, "A002", "INGRESO")
        Billete(Proceso, Moneda, 10, "A003", "EGRESO")
        Dim frm As New FrmConsultaReports
        ' BilletesDe passes all three movements, including the EGRESO, so leaving A003 out is the
        ' report's own doing.
        frm.ReporteBilletes(BilletesDe(Proceso))
        Dim Listado = frm.ReportViewer1.Listado
        Assert.Contains("txtDetalle: Recibí de PEREZ, JUAN la suma de: PESOS ciento veinte.", Listado)
        ' Each note gets its own cell, with its serial and its denomination in two decimals with a
        ' comma.
        Assert.Contains("| A002 | 20,00 |", Listado)
        Assert.DoesNotContain("A003", Listado)
        ' The label is followed by a space and then the line break, so nothing is printed for the
        ' company's start of activities.
        Assert.Matches("Inicio Act: \r?\n", Listado)
        frm.Close()
    End Sub

    Private Shared Function BilletesDe(Proceso As Integer) As List(Of billete_movimiento)
        ' Every movement of the process is returned, whatever its Tipo.
        Return Mapeo.Consultar(Of billete_movimiento)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM billete_movimiento WHERE proceso_id = @p0", Proceso)
    End Function

    <Fact>
    Public Sub ConsultaReportsSinBilletesAvisa()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim frm As New FrmConsultaReports
        ' An empty list produces exactly one message and leaves the viewer with no report.
        Assert.Equal({"No se encontraron billetes."}, Mensajes(Sub() frm.ReporteBilletes(New List(Of billete_movimiento))))
        Assert.Null(frm.ReportViewer1.Report)
        frm.Close()
    End Sub

    ' A transfer shows its values grouped by kind and the notes it carried, and the form opens.
    <Fact>
    Public Sub ConsultaReportsTransferencia()
        Preparar()
        Dim Moneda = Sql("INSERT INTO moneda (nombre, simbolo) VALUES ('DOLAR', 'U$S')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, moneda_id) VALUES ('CAJA DOLARES', @p0)", Moneda)
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        Dim Tr = Sql("INSERT INTO transferencia (nro_transferencia, proceso_id, sucursal_origen_id, sucursal_destino_id, observacion) VALUES (7, @p0, 1, 1, 'URGENTE')", Proceso)
        ' The same account gets two plain lines of 30 and 20 and one cheque line of 70.
        Sql("INSERT INTO transferencia_linea (transferencia_id, cuenta_id, importe) VALUES (@p0, @p1, 30), (@p0, @p1, 20)", Tr, Cuenta)
        Sql("INSERT INTO transferencia_linea (transferencia_id, cuenta_id, cheque_id, importe, comprobante) VALUES (@p0, @p1, 5, 70, 'CH 123')", Tr, Cuenta)
        Billete(Proceso, Moneda, 50, "D001", "EGRESO")
        Dim frm As New FrmConsultaReports
        frm.ReporteTransferencia(Mapeo.PorId(Of transferencia)(ClsVariablesSesion.Instancia.getConn, "transferencia", Tr))
        Dim Listado = frm.ReportViewer1.Listado
        ' ReporteTransferencia shows the form itself; no Show is called here.
        Assert.True(frm.Visible)
        Assert.Contains("txtObservacion: Observaciones: URGENTE", Listado)
        ' The two cash lines merge into one CAJA row of 50. The cheque line keeps its own CHEQUES
        ' row, which carries the account id where the cash row shows 0, and its voucher text.
        Assert.Contains("CAJA | 0 | 50,0000 |", Listado)
        Assert.Contains("CHEQUES | " & Cuenta & " | 70,0000 | CH 123 |", Listado)
        ' The transfer lists its outgoing note, while the invoice report above leaves EGRESO notes
        ' out.
        Assert.Contains("D001 | 50,00 |", Listado)
        frm.Close()
    End Sub

    ' The report engine runs an aggregate per group and merges partial results: CountDistinct counts a
    ' value once, SumarDistintos adds an amount once per id.
    <Fact>
    Public Sub AgregadosCuentanYSumanDistintos()
        Dim A As New CountDistinctAggregate, B As New CountDistinctAggregate
        A.Init() : B.Init()
        ' A sees x and y, with x twice, and B sees y and z. After A.Merge(B) the distinct set is
        ' x, y, z, so the count is 3, not the 4 that adding both counts would give.
        For Each v In {"x", "y", "x"} : A.Accumulate({v}) : Next
        For Each v In {"y", "z"} : B.Accumulate({v}) : Next
        A.Merge(B)
        Assert.Equal(3, A.GetValue())
        Dim S As New SumarDistintos, T As New SumarDistintos
        S.Init() : T.Init()
        ' Each Accumulate passes an amount and an id. Id 1 arrives twice with 100 but counts once,
        ' so S holds 150. Merging T's 25 for id 3 gives 175.
        S.Accumulate({100.0, 1}) : S.Accumulate({100.0, 1}) : S.Accumulate({50.0, 2})
        T.Accumulate({25.0, 3})
        S.Merge(T)
        Assert.Equal(175.0, CDbl(S.GetValue()))
        Dim C As New ConcatDistinctString
        C.Init()
        ' The repeated "A" is kept once, and values are joined with " | " in first-seen order.
        For Each v In {"A", "B", "A"} : C.Accumulate({v}) : Next
        Assert.Equal("A | B", C.GetValue())
    End Sub

    ' The vehicles of the fleet come from the service at URL_API (a small one on this machine), with the
    ' period's dates in the query.
    <Fact>
    Public Sub WebServicesLeeLosVehiculosDelServicio()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The port is drawn from 20000 to 39999 for a local HttpListener that plays the web
        ' service.
        Dim Puerto = New Random().Next(20000, 40000)
        Dim Pedido As String = Nothing
        Using Servicio As New System.Net.HttpListener
            Servicio.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
            Servicio.Start()
            ' A background task serves a single request. It records the path and query, answers
            ' with a JSON array holding one vehicle, and closes the response.
            Dim Atender = Threading.Tasks.Task.Run(Sub()
                                                       Dim Ctx = Servicio.GetContext()
                                                       Pedido = Ctx.Request.Url.PathAndQuery
                                                       Dim Cuerpo = Text.Encoding.UTF8.GetBytes("[{""id"":7,""brand"":""FORD"",""plate"":""AB123CD"",""cliente_id"":5}]")
                                                       Ctx.Response.OutputStream.Write(Cuerpo, 0, Cuerpo.Length)
                                                       Ctx.Response.Close()
                                                   End Sub)
            ' Each key is deleted first, so exactly one row per parameter exists once the new
            ' values go in.
            For Each p In {"URL_API", "USUARIO_API", "CLAVE_API", "USUARIO_ID_SIUT"}
                Sql("DELETE FROM parametro WHERE nombre = @p0", p)
            Next
            ' URL_API points at the listener under /ws. USUARIO_ID_SIUT 29 is what must come back
            ' as user_id in the query.
            Sql("INSERT INTO parametro (nombre, valor) VALUES ('URL_API', @p0), ('USUARIO_API', 'u'), ('CLAVE_API', 'c'), ('USUARIO_ID_SIUT', '29')", "http://127.0.0.1:" & Puerto & "/ws")
            Dim Vehiculos = New ClsWebServices().getVehiculosCliente(#2019-03-05#, #2019-03-31#)
            ' The test waits up to five seconds for the listener task, so Pedido has been written
            ' before it is checked.
            Atender.Wait(5000)
            ' The request path is the base URL plus reports/fleets/summary, with the period's
            ' dates written as yyyy-MM-dd.
            Assert.Equal("/ws/reports/fleets/summary?user_id=29&date_from=2019-03-05&date_to=2019-03-31", Pedido)
            ' plate is read from the JSON property of the same name.
            Assert.Equal("AB123CD", Vehiculos.Single.plate)
        End Using
    End Sub

    ' A colouring rule on importe: the report's filter keeps a row by the id of the first rule it meets.
    <Fact>
    Public Sub ReglasDanLaReglaQueCumpleElValor()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM regla_aplica WHERE nombre = 'PRUEBA PUB26'")
        Dim Aplica = Sql("INSERT INTO regla_aplica (nombre) VALUES ('PRUEBA PUB26')")
        Dim Campo = Sql("INSERT INTO regla_campo (regla_aplica_id, nombre, tipo) VALUES (@p0, 'importe', 'Numero')", Aplica)
        Dim Alta = Sql("INSERT INTO regla (regla_aplica_id, nombre, color) VALUES (@p0, 'ALTA', 'Red')", Aplica)
        ' The threshold is written with a decimal comma, and the condition holds for an importe at
        ' or above 1000.5.
        Sql("INSERT INTO regla_condicion (regla_id, regla_campo_id, operador, valor) VALUES (@p0, @p1, '>=', '1000,5')", Alta, Campo)
        Dim Reglas As New ClsReglas
        ' getReglaId is Shared, yet it answers for the rule set chosen on this instance. So the
        ' choice made by SetReglaAplica is held in shared state.
        Reglas.SetReglaAplica("PRUEBA PUB26")
        ' 2000 meets ALTA and returns its id. "999,9", passed as text, meets no rule and gives 0.
        Assert.Equal(Alta, ClsReglas.getReglaId("importe", 2000))
        Assert.Equal(0, ClsReglas.getReglaId("importe", "999,9"))
    End Sub

    ' A credit note prints its title and the legend of a test voucher under it.
    <Fact>
    Public Sub TituloComprobantePruebaEnNotaDeCredito()
        Dim Seccion As New Telerik.Reporting.PageHeaderSection
        Dim Titulo As New Telerik.Reporting.TextBox
        ' The title box sits inside a section because the legend is added to that same section,
        ' after the title, as its second item.
        Seccion.Items.Add(Titulo)
        ' Lower case and a trailing space still match a credit note. The call returns True and
        ' writes the properly cased title.
        Assert.True(AplicarTituloNota(New factura With {.tipo_factura = "nota de credito "}, Titulo))
        Assert.Equal("Nota de Crédito", Titulo.Value)
        Assert.Equal(LEYENDA_COMPROBANTE_X, CType(Seccion.Items(1), Telerik.Reporting.TextBox).Value)
        ' A sale is not a credit note, so the call returns False.
        Assert.False(AplicarTituloNota(New factura With {.tipo_factura = "VENTA"}, New Telerik.Reporting.TextBox))
    End Sub

    ' The book of FrmReportes.ReporteTrabajosMecanicos: the branch's jobs under a guarantee in the period, one row
    ' a job with its mechanic, and the pie counting them and those of the sales guarantee.
    <Fact>
    Public Sub ReportBookTrabajosGarantiaPorMecanico()
        Preparar()
        ' Orders dated before the cut-off are removed together with their jobs, so only this
        ' test's orders fall in the April period.
        Sql("DELETE ot FROM orden_trabajo ot JOIN orden o ON o.id = ot.orden_id WHERE o.fecha_hora < '2016-12-31'")
        Sql("DELETE FROM orden WHERE fecha_hora < '2016-12-31'")
        Dim Promo = Sql("INSERT INTO promocion_linea (descripcion) VALUES ('GARANTIA VENTA')")
        ' The workshop guarantee parameter is deleted, so GarantiaTaller counts 0. The sales
        ' guarantee is set to the new promotion line's id.
        Sql("DELETE FROM parametro WHERE nombre IN ('IDENTIFICADOR_GARANTIA_VENTA', 'IDENTIFICADOR_GARANTIA_TALLER')")
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('IDENTIFICADOR_GARANTIA_VENTA', @p0)", Promo)
        ' A new ClsEnumerados is created only after the parameter is written, so the instance in
        ' use is built with it present.
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Precio = Sql("INSERT INTO trabajo_precio (precio) VALUES (500)")
        Dim Orden = Sql("INSERT INTO orden (nro_orden, fecha_hora, sucursal_id, usuario_id) VALUES ('OT-26', '2016-04-03 10:00', 1, 1)")
        Dim Otra = Sql("INSERT INTO orden (nro_orden, fecha_hora, sucursal_id, usuario_id) VALUES ('OT-27', '2016-05-03 10:00', 1, 1)")
        ' OT-26 has an oil change under the promotion and a wash with promotion 0. OT-27, a month
        ' later, has brakes under the promotion.
        Sql("INSERT INTO orden_trabajo (orden_id, trabajo_precio_id, promocion_linea_cliente_id, trabajo) VALUES (@p0, @p1, @p2, 'CAMBIO DE ACEITE'), (@p0, @p1, 0, 'LAVADO'), (@p3, @p1, @p2, 'FRENOS')", Orden, Precio, Promo, Otra)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, 1, '2016-04-04', 'VENTA')", Cliente)
        ' The invoice line ties a price of 120 to OT-26 and the same trabajo_precio. It shows as
        ' the last column, next to the list price of 500.
        Sql("INSERT INTO factura_linea (factura_id, orden_id, trabajo_precio_id, cantidad, precio) VALUES (@p0, @p1, @p2, 1, 120)", Fc, Orden, Precio)
        Dim Listado = ReportProcessor.Listar(New ClsReportBook().getRptTrabajosGarantiaMecanicos(#2016-04-01#, #2016-04-30#))
        Assert.Contains("admin | OT-26 | 3/4/2016 10:00:00 a. m. | CAMBIO DE ACEITE | GARANTIA VENTA | 500,0000 | 120", Listado)
        ' The wash carries no guarantee and the brakes fall outside the period, so neither is
        ' listed. The pie therefore counts one job, under the sales guarantee.
        Assert.DoesNotContain("LAVADO", Listado)
        Assert.DoesNotContain("FRENOS", Listado)
        Assert.Contains("Trabajos realizados: Trabajos=1 | GarantiaVenta=1 | GarantiaTaller=0", Listado)
    End Sub

    ' rptSalutacion's anniversaries: a wedding on 29 February greets on the 28th of a common year, with the client's
    ' phone, its relation with both ends loaded, and its salesperson.
    <Fact>
    Public Sub SalutacionesAniversarioConTelefonoRelacionYVendedor()
        Preparar()
        ' The wedding is on a leap day, while the period below lies in a common year.
        Sql("UPDATE cliente SET fecha_casamiento = '2008-02-29' WHERE entidad_id = @p0", Cliente)
        ' The client's phones, relations and assignments are deleted first, so each Single below
        ' finds exactly one row.
        Sql("DELETE FROM telefono WHERE entidad_id = @p0", Cliente)
        Sql("DELETE FROM relacion WHERE entidad_id_Origen = @p0", Cliente)
        Sql("DELETE FROM cliente_usuario_sucursal WHERE cliente_id = @p0", Cliente)
        Sql("INSERT INTO telefono (entidad_id, numero) VALUES (@p0, '555-0126')", Cliente)
        ' The relation points to 992600, the branch entity made in Preparar; its apellido SUCURSAL
        ' is what Entidad_destino must show.
        Sql("INSERT INTO relacion (entidad_id_Origen, entidad_id_Destino, relacion) VALUES (@p0, 992600, 'CONYUGE')", Cliente)
        Sql("INSERT INTO cliente_usuario_sucursal (cliente_id, usuario_id, sucursal_id) VALUES (@p0, 1, 1)", Cliente)
        Dim Cls As New ClsRptSalutaciones
        Cls.FillAniversario(#2023-02-01#, #2023-03-01#, Nothing, Nothing, False)
        Dim Linea = Cls.Salutacion.lst_SalutacionLinea.Single(Function(l) l.Cliente.entidad_id = Cliente)
        ' That year has no 29 February, so the greeting falls on the 28th.
        Assert.Equal(#2023-02-28#, Linea.fecha_salutacion)
        Assert.Equal("555-0126", Linea.Cliente.lst_Telefono.Single.numero)
        Assert.Equal("SUCURSAL", Linea.Cliente.lst_Relacion.Single.Entidad_destino.apellido)
        Assert.Equal(1, Cls.lstClienteUsuarioSucursal.Single(Function(c) c.cliente_id = Cliente).usuario_id)
    End Sub

    ' The stock error reports count a responsible user's differences per day, one column per kind of error; a day
    ' whose differences were all notified shows the latest notice.
    <Fact>
    Public Sub ControlInventarioYStockCuentanErroresPorDia()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Const Responsable As Integer = 992602
        ' Only this responsible user's rows are deleted, so the counts below come from this test's
        ' rows alone.
        Sql("DELETE FROM inventario_diferencia WHERE usuario_diferencia_id = @p0", Responsable)
        Sql("DELETE FROM control_deposito_diferencia WHERE usuario_diferencia_id = @p0", Responsable)
        Dim Falta = Sql("INSERT INTO error_stock (descripcion, tipo) VALUES ('Falta (u.)', 'FALTANTE')")
        ' The first day gets three differences, of kinds INVENTARIO, SERVICIO and OTRO. The
        ' expected count of 2 means one of these kinds is not counted.
        Sql("INSERT INTO inventario_diferencia (fechahora, tipo, error_stock_id, usuario_diferencia_id) VALUES ('2016-06-01 09:00', 'INVENTARIO', @p0, @p1), ('2016-06-01 18:00', 'SERVICIO', @p0, @p1), ('2016-06-01 19:00', 'OTRO', @p0, @p1)", Falta, Responsable)
        ' The second day gets one difference, whose notice comes three days later.
        Sql("INSERT INTO inventario_diferencia (fechahora, tipo, error_stock_id, usuario_diferencia_id, notificacion_diferencia) VALUES ('2016-06-02 09:00', 'INVENTARIO', @p0, @p1, '2016-06-05')", Falta, Responsable)
        ' The column name is v_total_, then the error's id, then its description with spaces and
        ' punctuation removed. With id 15, 'Falta (u.)' gives v_total_15Faltau.
        Dim Columna = "v_total_" & Falta & "Faltau"
        Dim Inventario = New ClsControlInventario().ControlInventarioSource(#2016-06-01#, #2016-06-30#, Responsable)
        ' There is one row per day, in date order: 2 for the first day and 1 for the second.
        Assert.Equal({"2", "1"}, Inventario.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(Columna))))
        ' The first day has no notified difference and shows an empty string. The second shows its
        ' notice as a short date.
        Assert.Equal({"", #2016-06-05#.ToShortDateString}, Inventario.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("vNotificacionDiferencia"))))
        Dim Control = Sql("INSERT INTO control_deposito (fecha) VALUES ('2016-06-01')")
        Sql("INSERT INTO control_deposito_diferencia (control_deposito_id, error_stock_id, usuario_diferencia_id, fecha_correccion) VALUES (@p0, @p1, @p2, '2016-06-03 10:00'), (@p0, @p1, @p2, '2016-06-03 11:00')", Control, Falta, Responsable)
        Dim Stock = New ClsControlStock().ControlStockSource(#2016-06-01#, #2016-06-30#, 0, Responsable)
        ' Two corrections on the same day under one control make one row of 2, returned as a
        ' Decimal.
        Assert.Equal(2D, Stock.Rows.Cast(Of DataRow).Single()(Columna))
    End Sub

    ' A card settlement: its coupons, the withholdings on them and its extra expenses give the net, with a column
    ' per withholding and per expense.
    <Fact>
    Public Sub LiquidacionesNetoConColumnaPorRetencionYGasto()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Tarjeta = Sql("INSERT INTO tarjeta (nombre) VALUES ('VISA PUB26')")
        Dim Liq = Sql("INSERT INTO tarjeta_liquidacion (tarjeta_id, nro_liquidacion, fecha, fechapago) VALUES (@p0, 'L-26', '2016-07-04', '2016-07-10')", Tarjeta)
        Dim Cupon = Sql("INSERT INTO pago_tarjeta (pago_id, importe) VALUES (0, 1000)")
        Sql("INSERT INTO tarjeta_liquidacion_linea (tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (@p0, @p1, 1000)", Liq, Cupon)
        Dim Ret = Sql("INSERT INTO tarjeta_percepcion (descripcion) VALUES ('Ret. IVA 3%')")
        ' The withholding hangs off the coupon, while the extra expense below hangs off the
        ' settlement itself.
        Sql("INSERT INTO tarjeta_liquidacion_gasto (pago_tarjeta_id, tarjeta_percepcion_id, importe) VALUES (@p0, @p1, 30)", Cupon, Ret)
        Dim Gasto = Sql("INSERT INTO gasto_tipo (descripcion) VALUES ('COMISION BANCO')")
        Sql("INSERT INTO tarjeta_liquidacion_gasto_extra (tarjeta_liquidacion_id, gasto_tipo_id, importe) VALUES (@p0, @p1, 20)", Liq, Gasto)
        Dim Fila = New ClsLiquidaciones().LiquidcionesSource(#2016-07-01#, #2016-07-31#, Mapeo.PorId(Of tarjeta)(ClsVariablesSesion.Instancia.getConn, "tarjeta", Tarjeta)).Rows.Cast(Of DataRow).Single
        Assert.Equal("VISA PUB26", Fila("v_Tarjeta"))
        ' The net is 1000 − 30 − 20 = 950. Withholding columns start with v_totalP_ and expense
        ' columns with v_totalG_, each followed by the description without spaces, dots or the
        ' percent sign. So 'Ret. IVA 3%' gives RetIVA3 and 'COMISION BANCO' gives COMISIONBANCO.
        Assert.Equal({1000D, 30D, 20D, 950D, 30D, 20D}, {"v_Total", "v_TotalDesc", "v_TotalGastos", "v_TotalNeto", "v_totalP_RetIVA3", "v_totalG_COMISIONBANCO"}.Select(Function(c) CDec(Fila(c))))
    End Sub

    ' Two withholdings whose names differ only in a dot get a column each, and the grid's totals go to a row of
    ' their own below the settlement, which keeps its amounts.
    <Fact>
    Public Sub LiquidacionesRetencionesDeNombreParecidoYFilaDeTotales()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Tarjeta = Sql("INSERT INTO tarjeta (nombre) VALUES ('MASTER PUB26')")
        Dim Liq = Sql("INSERT INTO tarjeta_liquidacion (tarjeta_id, nro_liquidacion, fecha, fechapago) VALUES (@p0, 'L-27', '2016-07-05', '2016-07-10')", Tarjeta)
        Dim Cupon = Sql("INSERT INTO pago_tarjeta (pago_id, importe) VALUES (0, 1000)")
        Sql("INSERT INTO tarjeta_liquidacion_linea (tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (@p0, @p1, 1000)", Liq, Cupon)
        Dim Ret1 = Sql("INSERT INTO tarjeta_percepcion (descripcion) VALUES ('Ret. IIBB')")
        ' Both descriptions reduce to RetIIBB once the dot and the space are dropped.
        Dim Ret2 = Sql("INSERT INTO tarjeta_percepcion (descripcion) VALUES ('Ret IIBB')")
        Sql("INSERT INTO tarjeta_liquidacion_gasto (pago_tarjeta_id, tarjeta_percepcion_id, importe) VALUES (@p0, @p1, 30), (@p0, @p2, 10)", Cupon, Ret1, Ret2)
        Dim Cls As New ClsLiquidaciones
        Dim Tabla = Cls.LiquidcionesSource(#2016-07-01#, #2016-07-31#, Mapeo.PorId(Of tarjeta)(ClsVariablesSesion.Instancia.getConn, "tarjeta", Tarjeta))
        ' This takes no arguments and works on the table just built, appending a totals row to it.
        Cls.ActualizarTotalesGrilla()
        Assert.Equal({"MASTER PUB26", "---- TOTALES ----"}, Tabla.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("v_Tarjeta"))))
        For Each Fila As DataRow In Tabla.Rows
            ' The later withholding, Ret2, gets the same name plus an underscore and its id. With
            ' a single settlement the totals row repeats its values, and checking both rows shows
            ' the settlement row kept 1000, 30 and 10.
            Assert.Equal({1000D, 30D, 10D}, {"v_Total", "v_totalP_RetIIBB", "v_totalP_RetIIBB_" & Ret2}.Select(Function(c) CDec(Fila(c))))
        Next
    End Sub

    ' ClsCrearPreImpreso sends raw text to a Windows printer through winspool, a device not on this machine: an invoice
    ' and a delivery note each reach that call with their first row, the number right-aligned to column 80, for the
    ' default printer when no installed one has the configured name.
    <Fact>
    Public Sub CrearPreImpresoLlegaAlSpoolerConElNumero()
        Preparar()
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, conciliado, nro_factura) VALUES (@p0, 1, 1, '2016-08-01', 'VENTA', 'A', 1, '0003-00000125')", Cliente)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio, iva) VALUES (@p0, 'MESA', 1, 121, 21)", Fc)
        Dim Rm = Sql("INSERT INTO remito (num_remito, fechahora, entidad_destino_id) VALUES ('0004-00000077', '2016-08-01', @p0)", Cliente)
        Sql("INSERT INTO remito_linea (remito_id, cantidad, descripcion) VALUES (@p0, 2, 'SILLA')", Rm)
        ' cadena is private, so it is read by reflection; it holds the text last prepared for the
        ' printer.
        Dim Cadena = GetType(ClsCrearPreImpreso).GetField("cadena", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim Impresion As New ClsCrearPreImpreso(ClsVariablesSesion.Instancia)
        ' The call throws DllNotFoundException naming winspool, which shows it reached the native
        ' spooler call with its text already built.
        Assert.Contains("winspool", Assert.Throws(Of DllNotFoundException)(Sub() Impresion.ImprimirFactura(Mapeo.PorId(Of factura)(Conn, "factura", Fc))).Message)
        ' 67 spaces plus the 13-character number make 80 characters, so the number ends exactly at
        ' column 80.
        Assert.Equal(Space(67) & "0003-00000125" & vbNewLine, Cadena.GetValue(Impresion))
        ' No installed printer has the configured name, so the default printer's name is used.
        Assert.Equal(New Drawing.Printing.PrinterSettings().PrinterName, Impresion.impresora)
        Assert.Throws(Of DllNotFoundException)(Sub() Impresion.ImprimirRemito(Mapeo.PorId(Of remito)(Conn, "remito", Rm)))
        ' The delivery note reuses the same field, now holding its own number in the same layout.
        Assert.Equal(Space(67) & "0004-00000077" & vbNewLine, Cadena.GetValue(Impresion))
    End Sub

    ' The delivery orders of invoices, each tagged with the invoice its line points to.
    <Fact>
    Public Sub OrdenEntregaPorFacturas()
        Preparar()
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, 1, '2016-08-02', 'VENTA')", Cliente)
        Dim Fl = Sql("INSERT INTO factura_linea (factura_id, descripcion, cantidad, precio) VALUES (@p0, 'MESA', 1, 100)", Fc)
        Dim Oe = Sql("INSERT INTO orden_entrega (nro_orden, fechahora, entidad_id, horario) VALUES ('OE-26', '2016-08-02', @p0, '9 a 13')", Cliente)
        Sql("INSERT INTO orden_entrega_linea (orden_entrega_id, factura_linea_id, cantidad) VALUES (@p0, @p1, 1)", Oe, Fl)
        ' The order reaches the invoice through its line's factura_linea_id, and factura_id is
        ' filled in from that.
        Dim Orden = oOrden_entrega.FillListByFacturaIds(New List(Of Integer) From {Fc}, ClsVariablesSesion.Instancia.getConn).Single
        Assert.Equal({"OE-26", "9 a 13", CStr(Fc)}, {Orden.nro_orden, Orden.horario, CStr(Orden.factura_id)})
        ' An empty id list gives an empty result rather than an error.
        Assert.Empty(oOrden_entrega.FillListByFacturaIds(New List(Of Integer), ClsVariablesSesion.Instancia.getConn))
    End Sub

    ' The category tree of ClsProducto: each category right after its parent, named by its path; the leaves alone
    ' on request.
    <Fact>
    Public Sub ProductoArbolDeRubros()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Almacen = Sql("INSERT INTO rubro (descripcion) VALUES ('ALMACEN PUB26')")
        Dim Bebidas = Sql("INSERT INTO rubro (descripcion, rubro_padre_id) VALUES ('BEBIDAS', @p0)", Almacen)
        ' ClsEnumerados is rebuilt after the categories are inserted, so the tree is built with
        ' them.
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Arbol = New ClsProducto().TreeRubros(True)
        Assert.Equal("(TODOS)", Arbol.First.DescripcionModif)
        ' The child follows its parent directly and is named by its path, parent first, joined
        ' with " -> ".
        Assert.Equal({"ALMACEN PUB26", "ALMACEN PUB26 -> BEBIDAS"}, Arbol.Skip(Arbol.FindIndex(Function(r) r.id = Almacen)).Take(2).Select(Function(r) r.DescripcionModif))
        ' Only BEBIDAS is a leaf; ALMACEN has a child and is left out.
        Assert.Equal({Bebidas}, New ClsProducto().TreeRubrosHojas.Where(Function(r) r.id = Almacen Or r.id = Bebidas).Select(Function(r) r.id))
    End Sub

    ' The cash sheet of oPlanillaCaja: a payment method's account gets one row a process in the period, summed, with
    ' the balance carried from before it.
    <Fact>
    Public Sub PlanillaCajaMovimientosYSaldoAnterior()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Moneda = Sql("INSERT INTO moneda (nombre) VALUES ('PESOS')")
        Dim Cajas = Sql("INSERT INTO cuenta (descripcion, moneda_id) VALUES ('CAJAS PUB26', @p0)", Moneda)
        ' The cash account is a child of CAJAS PUB26, and the payment method points at the child.
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, moneda_id, madre_id) VALUES ('CAJA PUB26', @p0, @p1)", Moneda, Cajas)
        Dim Forma = Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('EFECTIVO PUB26', 'EFECTIVO', @p0)", Cuenta)
        Dim Antes = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2015-08-20 10:00')")
        Dim Venta = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2015-09-05 10:00')")
        ' Before the period there is 100 in. Within it, one process has 500 in and 120 out.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, moneda_id, sucursal_id, debe, haber, vencimiento) VALUES (@p0, @p2, @p3, 1, 100, 0, '2015-08-20'), (@p1, @p2, @p3, 1, 500, 0, '2015-09-05'), (@p1, @p2, @p3, 1, 0, 120, '2015-09-05')", Antes, Venta, Cuenta, Moneda)
        Try
            Dim Fila = oPlanillaCaja.FillList(#2015-09-01#, #2015-09-30#, ClsVariablesSesion.Instancia.getConn).Single(Function(x) x.cuenta_id = Cuenta)
            ' The period's two entries of the same process make one row with Ingresos of 500 − 120
            ' = 380. SaldoAnte carries the earlier 100.
            Assert.Equal({CDec(Venta), 380D, 100D}, {CDec(Fila.proceso_id), Fila.Ingresos, Fila.SaldoAnte})
        Finally
            ' These are removed in Finally, so the entries and the payment method do not stay
            ' behind for other tests, even when an assertion fails.
            Sql("DELETE FROM libro_diario WHERE cuenta_id = @p0", Cuenta)
            Sql("DELETE FROM forma_pago WHERE id = @p0", Forma)
        End Try
    End Sub

    ' The journal's cash sheet of another branch than the session's carries that branch's balance from before the period.
    <Fact>
    Public Sub LibroDiarioCajaDeOtraSucursalConSuSaldoAnterior()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Moneda = Sql("INSERT INTO moneda (nombre) VALUES ('PESOS')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, moneda_id) VALUES ('CAJA PUB43', @p0)", Moneda)
        Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('EFECTIVO PUB43', 'EFECTIVO', @p0)", Cuenta)
        Dim Antes = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2015-08-20 10:00')")
        Dim Venta = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (2, '2015-09-05 10:00')")
        ' The earlier process has 100 on branch 1 and 40 on branch 2. The period's process, in
        ' branch 2, has 500.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, moneda_id, sucursal_id, debe, vencimiento) VALUES (@p0, @p2, @p3, 1, 100, '2015-08-20'), (@p0, @p2, @p3, 2, 40, '2015-08-20'), (@p1, @p2, @p3, 2, 500, '2015-09-05')", Antes, Venta, Cuenta, Moneda)
        ' The empty argument skips an optional parameter, and branch 2 is passed in place of the
        ' session's branch 1.
        Dim Fila = oLibroDiario.FillList(#2015-09-01#, #2015-09-30#, ClsVariablesSesion.Instancia.getConn, , New sucursal With {.id = 2}).Single
        ' SaldoAnte counts only branch 2's 40, not branch 1's 100 from the same earlier process.
        Assert.Equal({CDec(Venta), 500D, 40D}, {CDec(Fila.proceso_id), Fila.Ingresos, Fila.SaldoAnte})
    End Sub

    ' The sorting a report's user picks: the first column registered until one is chosen, then the choice with the
    ' others after it, ascending, as a tiebreaker; the parameters are added once.
    <Fact>
    Public Sub ParametroOrdenamientoOrdenaPorElCriterioElegido()
        Dim Rpt As New Telerik.Reporting.Report
        Dim Ctb As New Telerik.Reporting.Crosstab
        Rpt.Items.Add(New Telerik.Reporting.DetailSection)
        ' The crosstab sits inside a report section, so Ordenar, which is given only the crosstab,
        ' can reach the report's parameters.
        Rpt.Items(0).Items.Add(Ctb)
        Dim Cls As New ClsParametroOrdenamiento
        Cls.CargarParametroOrdenamiento("Cliente", "Cliente")
        Cls.CargarParametroOrdenamiento("Total", "Total")
        ' With nothing chosen yet, the first registered column sorts ascending and the other
        ' follows as a tiebreaker. The tiebreaker's expression has a space after the equals sign.
        Cls.Ordenar(Ctb)
        Assert.Equal({"=Cliente Asc", "= Total Asc"}, Ctb.Sortings.Select(Function(o) o.Expression & " " & o.Direction.ToString))
        ' The first Ordenar added both parameters to the report, which is why they can be set here
        ' by name.
        Rpt.ReportParameters("PARAMETRO_CRITERIO").Value = "Total"
        ' "2" sorts the chosen column descending, with Cliente following ascending.
        Rpt.ReportParameters("PARAMETRO_ORDEN").Value = "2"
        Cls.Ordenar(Ctb)
        Assert.Equal({"=Total Desc", "= Cliente Asc"}, Ctb.Sortings.Select(Function(o) o.Expression & " " & o.Direction.ToString))
        ' Calling Ordenar twice still leaves just the two parameters.
        Assert.Equal(2, Rpt.ReportParameters.Count)
    End Sub

    ' The birthdays of the period: one row a client, phone and partner, with its locality and names.
    <Fact>
    Public Sub ClienteCumpleanosConTelefonoYPareja()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Localidad = Sql("INSERT INTO localidad (nombre) VALUES ('SALTA')")
        Dim Pareja = Sql("INSERT INTO entidad (apellido, nombre, mail) VALUES ('GOMEZ', 'ANA', 'ana@x')")
        Sql("INSERT INTO entidad (id, apellido, nombre, fecha_nacimiento, localidad_id, domicilio) VALUES (@p0, 'PEREZ', 'JUAN', '1980-03-10', @p1, 'ITALIA 5')", Cliente, Localidad)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        ' This second client, born in April, falls outside the March period.
        Sql("INSERT INTO entidad (id, apellido, fecha_nacimiento) VALUES (992603, 'LOPEZ', '1980-04-10')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (992603)")
        Sql("INSERT INTO telefono (entidad_id, tipo, cod_area, numero) VALUES (@p0, 'CELULAR', '387', '4123456')", Cliente)
        Sql("INSERT INTO relacion (entidad_id_Origen, entidad_id_Destino, relacion) VALUES (@p0, @p1, 'PAREJA')", Cliente, Pareja)
        Dim Fila = New oRptClienteCumpleanos().FillListByCumpleanos(#2023-03-01#, #2023-03-31#).Single
        ' Names are joined with a comma and no space, and the phone is area code, dash and number.
        ' The partner's names and mail come from the PAREJA relation.
        Assert.Equal({"PEREZ,JUAN", "387-4123456", "SALTA", "GOMEZ,ANA", "ana@x"}, {Fila.AyN, Fila.CodyNro, Fila.localidad, Fila.AyN2, Fila.mail2})
        Assert.Equal(#1980-03-10#, Fila.fecha_nacimiento)
    End Sub

    ' The vouchers of the session's branch in a period: invoices with their discount and what was collected in cash,
    ' receipts, and the transfer notes leaving or reaching the branch, valued by their materials.
    <Fact>
    Public Sub ComprobantesFacturasRecibosYRemitosDeLaSucursal()
        Preparar()
        ' Branch 2 exists so the transfer note has a destination named NORTE.
        Sql("INSERT INTO sucursal (id, empresa_id, nombre) VALUES (2, 1, 'NORTE')")
        Dim Efectivo = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('EFECTIVO', 'EFECTIVO')")
        Dim Cheque = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CHEQUE', 'CHEQUE')")
        Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, ticket_proforma, conciliado) VALUES (@p0, 1, '2016-10-05', 'VENTA', 'B', '0001-00000009', '45', 1)", Cliente)
        ' Two items at 100 with a discount of 20, plus one at 50, give 200 + 50 − 20 = 230, with
        ' 20 as descuento. So bonificacion counts as an amount here, not as a percentage.
        Sql("INSERT INTO factura_linea (factura_id, cantidad, precio, bonificacion) VALUES (@p0, 2, 100, 20), (@p0, 1, 50, 0)", Fc)
        ' The invoice is paid 100 in cash and 130 by cheque; only the cash part counts as
        ' recaudado.
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, 100), (@p0, @p2, 130)", Fc, Efectivo, Cheque)
        Dim Otra = Sql("INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (@p0, 1, '2016-10-06', 'NOTA DE CREDITO', 'B', '0001-00000002', 0)", Cliente)
        Sql("INSERT INTO factura_linea (factura_id, cantidad, precio) VALUES (@p0, 1, 10)", Otra)
        Dim Rc = Sql("INSERT INTO recibo (nro_recibo, cliente_id, sucursal_id, fechahora, conciliado) VALUES (77, @p0, 1, '2016-10-07 10:00', 1)", Cliente)
        ' Receipt lines of 60 and 40 make 100, and all of it counts as collected.
        Sql("INSERT INTO recibo_linea (recibo_id, importe) VALUES (@p0, 60), (@p0, 40)", Rc)
        Dim Dolar = Sql("INSERT INTO moneda (nombre, cotizacion) VALUES ('DOLAR', 10)")
        Dim Material = Sql("INSERT INTO material (descripcion, moneda_id) VALUES ('ORO', @p0)", Dolar)
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id) VALUES (0)")
        ' Three units of a material priced in a currency quoted at 10 value the note's product at
        ' 30.
        Sql("INSERT INTO costo_material (producto_stk_id, material_id, cantidad) VALUES (@p0, @p1, 3)", Stk, Material)
        Dim Rm = Sql("INSERT INTO remito (num_remito, fechahora, sucursal_origen_id, sucursal_destino_id) VALUES ('R-9', '2016-10-08', 1, 2)")
        Sql("INSERT INTO remito_linea (remito_id, producto_stk_id) VALUES (@p0, @p1)", Rm, Stk)
        Dim Filas = New oComprobantes().FillListComprobantes(#2016-10-01#, #2016-10-31#)
        Assert.Equal({"NOTA DE CREDITO B 0001-00000002", "VENTA/DEBITO B 0001-00000009  (45)", "RECIBOS 77", "REMITOS DE EGRESO R-9"}, Filas.Select(Function(c) c.v_Comprobante & " " & c.comprobante))
        ' The rows read as follows: credit note 10; invoice 230 with 20 of discount and 100 in
        ' cash; receipt 100 collected in full; transfer note 30.
        Assert.Equal({"10 0 0", "230 20 100", "100 0 100", "30 0 0"}, Filas.Select(Function(c) c.total.ToString("0") & " " & c.descuento.ToString("0") & " " & c.recaudado.ToString("0")))
        ' The transfer's counterpart is shown as EMPRESA followed by the destination branch's
        ' name.
        Assert.Equal("EMPRESA NORTE", Filas.Last.entidad)
        ' "SI" drops the unreconciled credit note. The invoice number carries the proforma ticket
        ' in parentheses, after two spaces.
        Assert.Equal({"0001-00000009  (45)", "77", "R-9"}, New oComprobantes().FillListComprobantes(#2016-10-01#, #2016-10-31#, "SI").Select(Function(c) c.comprobante))
        Assert.Equal(2, New oComprobantes().FillListVentas(#2016-10-01#, #2016-10-31#).Count)
    End Sub

    ' The collections of a period by salesperson: each receipt line with the user of the invoice it pays; annulled
    ' receipts and other branches left out.
    <Fact>
    Public Sub ReciboLineaCobrosPorVendedor()
        Preparar()
        Dim Fc = Sql("INSERT INTO factura (entidad_id, usuario_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, 1, '2016-11-02', 'VENTA')", Cliente)
        ' The receipts' process falls late on the period's last day and still counts, so the whole
        ' end day is included.
        Dim Proceso = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-11-05 18:30')")
        Dim Rc = Sql("INSERT INTO recibo (nro_recibo, proceso_id, cliente_id, sucursal_id) VALUES (5, @p0, @p1, 1)", Proceso, Cliente)
        Dim Anulado = Sql("INSERT INTO recibo (nro_recibo, proceso_id, cliente_id, sucursal_id, anulado) VALUES (6, @p0, @p1, 1, 1)", Proceso, Cliente)
        ' The lines are 80 on receipt 5 and 20 on the annulled receipt 6, both paying the same
        ' invoice of user 1.
        Sql("INSERT INTO recibo_linea (recibo_id, factura_id, importe) VALUES (@p0, @p2, 80), (@p1, @p2, 20)", Rc, Anulado, Fc)
        Dim Linea = oReciboLinea.FillCobrosVendedor(#2016-11-01#, #2016-11-05#).Single
        ' The annulled receipt's 20 is left out, and the salesperson is the user on the invoice.
        Assert.Equal({1D, 80D}, {CDec(Linea.vendedor_id), Linea.importe})
        ' Passing False as the fourth argument gives no rows for the same data.
        Assert.Empty(oReciboLinea.FillCobrosVendedor(#2016-11-01#, #2016-11-05#, , False))
    End Sub

    ' The branch's stock from the units' movements: by depot and category every entry of an unsold unit, by product
    ' the units whose last movement is an entry, and valued at the price of the product's calculation.
    <Fact>
    Public Sub ProductosStockPorDepositoYValorizado()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('MUEBLES')")
        Dim Producto = Sql("INSERT INTO producto (descripcion, rubro_id, marca) VALUES ('MESA', @p0, 'ACME')", Rubro)
        Dim Sector = Sql("INSERT INTO sector (nombre, sucursal_id) VALUES ('SALON', 1)")
        Dim Deposito = Sql("INSERT INTO deposito (nombre, sector_id) VALUES ('FONDO', @p0)", Sector)
        Dim Ingreso = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('COMPRA', 'INGRESO')")
        Dim Egreso = Sql("INSERT INTO movimiento_estado (nombre, efecto) VALUES ('TRASLADO', 'EGRESO')")
        Dim Queda = Sql("INSERT INTO producto_stk (producto_id, proveedor_id) VALUES (@p0, 3)", Producto)
        Dim Sale = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Producto)
        ' Queda has one entry. Sale has an entry and, a day later, an exit.
        Sql("INSERT INTO movimiento (fechahora, producto_stk_id, deposito_id, movimiento_estado_id) VALUES ('2016-01-01', @p0, @p2, @p3), ('2016-01-01', @p1, @p2, @p3), ('2016-01-02', @p1, @p2, @p4)", Queda, Sale, Deposito, Ingreso, Egreso)
        ' Supplier 3 gets three calculation lines: gross cost 100, VAT 21 and margin 30.
        For Each c In {"COSTO BRUTO:100", "IVA:21", "UTILIDAD:30"}
            Dim Tipo = Sql("INSERT INTO tipo_producto_calculo (tipo) VALUES (@p0)", c.Split(":"c)(0))
            Sql("INSERT INTO producto_calculo (producto_id, tipo_producto_calculo_id, importe, proveedor_id) VALUES (@p0, @p1, @p2, 3)", Producto, Tipo, c.Split(":"c)(1))
        Next
        Dim Deposito1 = oProductos.FillStockDeposito.Single
        ' By depot, both units' entries count, giving 2, even though Sale later left.
        Assert.Equal({"FONDO", "SALON", "MUEBLES", "2"}, {Deposito1.deposito, Deposito1.sector, Deposito1.rubro, CStr(Deposito1.cantidad)})
        Dim Stock = oProductos.FillStock.Single
        ' By product, only Queda counts, since its last movement is an entry.
        Assert.Equal({"MESA", "1", CStr(Rubro)}, {Stock.descripcion, CStr(Stock.cantidad), CStr(Stock.rubro_id)})
        Dim Valorizado = oProductos.FillStockValorizado(0, "ACME").Single
        ' 100 × 1.21 × 1.30 = 157.30. The branch shown is that of branch 1, where the depot's
        ' sector sits.
        Assert.Equal({"1", "CASA CENTRAL", "157.30"}, {CStr(Valorizado.cantidad), Valorizado.sucursal, Valorizado.precio.ToString("0.00", Globalization.CultureInfo.InvariantCulture)})
        ' A brand that matches no product gives no rows.
        Assert.Empty(oProductos.FillStockValorizado(0, "OTRA"))
        ' The price list for supplier 3 shows the same calculated price.
        Assert.Equal({"MESA 157.30"}, oProductos.FillListaPrecios(3).Select(Function(p) p.descripcion & " " & p.precio.ToString(Globalization.CultureInfo.InvariantCulture)))
    End Sub

    ' The sales of a period by product: one row a sold line of the categories and brand asked for, and the
    ' lines of a brand.
    <Fact>
    Public Sub ProductosVendidosPorRubroYMarca()
        Preparar()
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('MUEBLES')")
        Dim Mesa = Sql("INSERT INTO producto (descripcion, rubro_id, marca) VALUES ('MESA', @p0, 'ACME')", Rubro)
        Dim Silla = Sql("INSERT INTO producto (descripcion, rubro_id, marca) VALUES ('SILLA', 0, 'OTRA')")
        Dim StkMesa = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Mesa)
        Dim StkSilla = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Silla)
        Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, '2016-12-03', 'VENTA')", Cliente)
        Dim Compra = Sql("INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura) VALUES (@p0, 1, '2016-12-03', 'COMPRA')", Cliente)
        ' A sale holds MESA and SILLA, and a purchase holds MESA; purchase lines are not counted
        ' as sold.
        Sql("INSERT INTO factura_linea (factura_id, producto_stk_id, cantidad, descripcion) VALUES (@p0, @p1, 1, 'MESA'), (@p0, @p2, 1, 'SILLA'), (@p3, @p1, 1, 'MESA')", Fc, StkMesa, StkSilla, Compra)
        ClsEnumerados.Instancia = New ClsEnumerados
        ' Filtering by category MUEBLES and the brand text "AC" leaves MESA, so "AC" matches ACME
        ' as partial text.
        Dim Vendido = oProductos.FillVendidos(#2016-12-01#, #2016-12-31#, New List(Of rubro) From {New rubro With {.id = Rubro}}, "AC").Single
        Assert.Equal({"MESA", CStr(Cliente), "1"}, {Vendido.descripcion, CStr(Vendido.entidad_id), CStr(Vendido.sucursal_id)})
        ' With no filters, both sold lines come back and the purchase line is left out.
        Assert.Equal(2, oProductos.FillVendidos(#2016-12-01#, #2016-12-31#).Count)
        ' "OTR" matches the brand OTRA, which gives the SILLA line.
        Assert.Equal({"SILLA"}, oFacturaLinea.FillListByFechaMarca(#2016-12-01#, #2016-12-31#, "OTR", ClsVariablesSesion.Instancia.getConn).Select(Function(l) l.descripcion))
    End Sub

    ' The units of a work order with their properties, one row a property, and a unit without any once; the
    ' products of a price list once each.
    <Fact>
    Public Sub ProductosDeUnaOrdenConPropiedadesYDeLista()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Producto = Sql("INSERT INTO producto (cod_bar, descripcion) VALUES ('779', 'TV')")
        Dim Stk = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Producto)
        Dim Otro = Sql("INSERT INTO producto_stk (producto_id) VALUES (@p0)", Producto)
        ' Order 26 holds two units of the same product, and only the first gets a property.
        Sql("INSERT INTO orden_producto_stk (orden_id, producto_stk_id) VALUES (26, @p0), (26, @p1)", Stk, Otro)
        Dim Serie = Sql("INSERT INTO propiedad (nombre, pertenece, visibilidad) VALUES ('SERIE', 'PRODUCTO_STK', 'PUBLICA')")
        Sql("INSERT INTO propiedad_producto_stk (producto_stk_id, propiedad_id, valor, observaciones, fecha_hora) VALUES (@p0, @p1, 'SN-1', 'CAJA', '2016-05-05 10:00')", Stk, Serie)
        Dim Filas = oProductos.FillList(26, ClsVariablesSesion.Instancia.getConn)
        ' The unit with the SERIE property gives a row with its value and notes. The unit without
        ' any still gives a single row, with the property fields empty.
        Assert.Equal({Stk & " 779 SERIE SN-1 CAJA P", Otro & " 779   "}, Filas.OrderBy(Function(p) p.id).Select(Function(p) p.id & " " & p.cod_bar & " " & p.propiedadnombre & " " & p.valor & " " & p.propiedadobserv & If(p.visibilidad = Nothing, "", " " & p.visibilidad)))
        Sql("INSERT INTO lista_producto (producto_id) VALUES (@p0), (@p0)", Producto)
        ' The product is listed twice but comes back once.
        Assert.Equal({Producto}, oProductos.FillListByNorvera.Select(Function(p) p.id))
    End Sub

    ' Monitoring's category box opens the log category tree; checking a category checks its children and Aceptar
    ' hands back the checked leaves. Opened again, the tree comes back as it was left; cancelling clears the choice.
    <Fact>
    Public Sub ArbolSeleccionDevuelveLasCategoriasTildadas()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Ventas = Sql("INSERT INTO log_categoria (descripcion, orden) VALUES ('VENTAS', 1)")
        ' VENTAS has two children, ordered FACTURA then NOTA; COMPRAS has none.
        Dim Factura = Sql("INSERT INTO log_categoria (descripcion, orden, log_categoria_padre_id) VALUES ('FACTURA', 1, @p0)", Ventas)
        Dim Nota = Sql("INSERT INTO log_categoria (descripcion, orden, log_categoria_padre_id) VALUES ('NOTA', 2, @p0)", Ventas)
        Sql("INSERT INTO log_categoria (descripcion, orden) VALUES ('COMPRAS', 2)")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("ReporteMonitoreoOperaciones", #2016-01-01#, #2016-01-31#)
        Dim Casilla = CType(Control(Frm, "spcIzq"), SplitContainer).Panel1.Controls.OfType(Of CheckBox).Single(Function(c) c.Text = "Seleccionar Categorías")
        ' lstLogCategorias is non-public, so it is read by reflection.
        Dim Elegidas = GetType(FrmReportes).GetProperty("lstLogCategorias", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim Textos As New List(Of String)
        ' Checking the box opens the tree dialog; the handler checks the VENTAS root and accepts.
        Mensajes(Sub() Casilla.Checked = True, Function(F)
                                                   If TypeOf F IsNot DlgArbolSeleccion Then Return False
                                                   CType(Control(F, "tvSeleccion"), TreeView).Nodes(0).Checked = True
                                                   CType(Control(F, "btnAceptar"), Button).PerformClick()
                                                   Return True
                                               End Function)
        ' The box unchecks itself once the dialog closes.
        Assert.False(Casilla.Checked)
        ' Checking the root also checks its children, and the returned list holds the two leaves,
        ' not VENTAS.
        Assert.Equal({Factura, Nota}, CType(Elegidas.GetValue(Frm), List(Of log_categoria)).Select(Function(c) c.id))
        Mensajes(Sub() Casilla.Checked = True, Function(F)
                                                   If TypeOf F IsNot DlgArbolSeleccion Then Return False
                                                   Dim Nodo = CType(Control(F, "tvSeleccion"), TreeView).Nodes(0)
                                                   ' The node's text starts with its order, 1, before
                                                   ' the description, and NOTA is still checked from
                                                   ' the earlier choice.
                                                   Textos.Add(Nodo.Text & " " & Nodo.Nodes(1).Checked)
                                                   ' Closing without Aceptar counts as cancelling,
                                                   ' which clears the choice.
                                                   F.Close()
                                                   Return True
                                               End Function)
        Assert.Equal({"1 - VENTAS True"}, Textos)
        Assert.Empty(CType(Elegidas.GetValue(Frm), List(Of log_categoria)))
        Frm.Close()
    End Sub

    ' Stock minimum with properties: each product property of selection becomes a report parameter offering its values
    ' and "SIN ESPECIFICAR", the crosstab keeps a row by the values chosen, and each row carries its product's values.
    <Fact>
    Public Sub PropiedadProductoParametrosDelStockMinimo()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Rubro = Sql("INSERT INTO rubro (descripcion) VALUES ('BEBIDAS')")
        Sql("INSERT INTO entidad (id, apellido) VALUES (992604, 'BEBIDAS SA')")
        Dim Proveedor = Sql("INSERT INTO proveedor (entidad_id, razon_social) VALUES (992604, 'BEBIDAS SA')")
        Dim Producto = Sql("INSERT INTO producto (descripcion, rubro_id, stock_minimo) VALUES ('GASEOSA', @p0, 10)", Rubro)
        Sql("INSERT INTO producto_calculo (producto_id, proveedor_id) VALUES (@p0, @p1)", Producto, Proveedor)
        ' This is a selection property on products, and its name contains parentheses and a space.
        Dim Color = Sql("INSERT INTO propiedad (nombre, pertenece, tipo) VALUES ('COLOR (BASE)', 'PRODUCTO', 'SELECCION')")
        Dim Rojo = Sql("INSERT INTO propiedad_valor (propiedad_id, valor) VALUES (@p0, 'ROJO')", Color)
        Sql("INSERT INTO propiedad_producto (producto_id, propiedad_id, propiedad_valor_id, valor) VALUES (@p0, @p1, @p2, 'ROJO')", Producto, Color, Rojo)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("StockMinimoPropiedades", #2016-01-01#, #2016-01-31#)
        For Each N As TreeNode In CType(Control(Frm, "tvRubros"), TreeView).Nodes
            ' Only the BEBIDAS category is checked in the tree.
            N.Checked = N.Text.Contains("BEBIDAS")
        Next
        CType(Control(Frm, "cbxRadProveedores"), Telerik.WinControls.UI.RadDropDownList).SelectedIndex = 0
        CType(Control(Frm, "cbxPropiedades"), ComboBox).SelectedValue = True
        Pulsar(Frm)
        Dim Rpt = Reporte(Frm)
        ' The parameter's name is "par" plus the property name with its spaces and parentheses
        ' removed.
        Dim Parametro = Rpt.ReportParameters("parCOLORBASE")
        ' Each available value is written as "name,value", with SIN ESPECIFICAR first and the
        ' property's own values after it.
        Assert.Equal({"COLOR (BASE),SIN ESPECIFICAR", "COLOR (BASE),ROJO"}, CType(Parametro.AvailableValues.DataSource, IEnumerable).Cast(Of Object).Select(Function(v) CStr(v.parametro)))
        Dim Ctb = CType(Rpt.Items.Find("ctbStock", True).Single, Telerik.Reporting.Crosstab)
        ' Both values are chosen by default, as the listing's parameter line shows.
        Assert.Contains("COLOR (BASE): SIN ESPECIFICAR, ROJO", Listado(Frm))
        ' The crosstab's single filter passes each row's lstPV, together with the parameter's
        ' chosen values, to tienePropiedad.
        Assert.Equal("= modReportes.ClsPropiedadProducto.tienePropiedad(lstPV, Parameters.parCOLORBASE.Value)", Ctb.Filters.Single.Expression)
        Dim Valores = CType(CType(Ctb.DataSource, IEnumerable).Cast(Of Object).Single(Function(f) f.descripcion = "GASEOSA").lstPV, List(Of String))
        Assert.Equal({"COLOR (BASE),ROJO"}, Valores)
        ' tienePropiedad is true when a chosen value appears in the row's list. GASEOSA has ROJO,
        ' so only the ROJO choice keeps it.
        Assert.True(ClsPropiedadProducto.tienePropiedad(Valores, New Object() {"COLOR (BASE),ROJO"}))
        Assert.False(ClsPropiedadProducto.tienePropiedad(Valores, New Object() {"COLOR (BASE),SIN ESPECIFICAR"}))
        Frm.Close()
    End Sub

    ' The detailed purchase VAT book of a month: a supplier's invoice gives its VAT entry and its net expense entry,
    ' named after the supplier and the invoice.
    <Fact>
    Public Sub LibroIvaCompraDetalladoNetoEIvaDeUnaFactura()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO entidad (id, apellido, cuil) VALUES (992605, 'MADERERA', '30-1')")
        Sql("INSERT INTO proveedor (entidad_id, razon_social, condicioniva) VALUES (992605, 'MADERERA SA', 'RESPONSABLE INSCRIPTO')")
        Dim Gasto = Sql("INSERT INTO cuenta (descripcion) VALUES ('MERCADERIA')")
        Sql("INSERT INTO gasto_tipo (descripcion, cuenta_id) VALUES ('MERCADERIA', @p0)", Gasto)
        Dim Iva = Sql("INSERT INTO cuenta (descripcion) VALUES ('IVA CREDITO FISCAL 21%')")
        Sql("INSERT INTO impuesto (nombre, tipo, grupo, valor, cuenta_id, orden) VALUES ('IVA 21', 'CREDITO', 'IVA', 21, @p0, 1)", Iva)
        Dim Proveedores = Sql("INSERT INTO cuenta (descripcion) VALUES ('PROVEEDORES')")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Proceso = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-03-10')")
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, 992605, 1, '2016-03-10', 'COMPRA', 'A', '0002-00000311')", Proceso)
        ' Only the VAT entry is linked to the VAT book; the net and supplier entries share its
        ' process.
        Dim Asiento = Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, debe, vencimiento) VALUES (@p0, @p1, 992605, 210, '2016-03-10')", Proceso, Iva)
        ' Goods of 1000 plus VAT of 210 stand against 1210 owed to suppliers.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, debe, haber, vencimiento) VALUES (@p0, @p1, 992605, 1000, 0, '2016-03-10'), (@p0, @p2, 992605, 0, 1210, '2016-03-10')", Proceso, Gasto, Proveedores)
        Dim Libro = Sql("INSERT INTO libro_iva (periodo, tipo, sucursal_id) VALUES ('2016-03-01', 'COMPRA', 1)")
        Sql("INSERT INTO libro_iva_linea (libro_iva_id, libro_diario_id) VALUES (@p0, @p1)", Libro, Asiento)
        Dim Frm = Abrir("LibroComprasDetallado", #2016-03-01#, #2016-03-31#)
        Assert.Empty(Pulsar(Frm))
        Dim Texto = Listado(Frm)
        ' The VAT row carries 210. The supplier appears under razon_social with its cuil, and the
        ' voucher is written as FCC, the letter and the number.
        Assert.Contains("| IVA   21% |  | 10/3/2016 12:00:00 a. m. | FCC A 0002-00000311 | MADERERA SA | 30-1 | 0 | 0 | 210,0000 | 1", Texto)
        ' The net row takes the goods account's description and carries 1000, although its entry
        ' was never linked to the book.
        Assert.Contains("| MERCADERIA |  | 10/3/2016 12:00:00 a. m. | FCC A 0002-00000311 | MADERERA SA | 30-1 | 1000,0000 | 0 | 0 | 0", Texto)
        Frm.Close()
    End Sub

    ' Grouped, a bank's expense goes under its branch, dated at the period's end and with its voucher; the supplier's
    ' entries name his cost centre.
    <Fact>
    Public Sub LibroIvaCompraDetalladoAgrupaElGastoBancarioPorSuBanco()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO entidad (id, apellido, cuil) VALUES (992605, 'MADERERA', '30-1'), (992610, 'BANCO SUR', '30-9')")
        Sql("INSERT INTO proveedor (entidad_id, razon_social, condicioniva) VALUES (992605, 'MADERERA SA', 'RESPONSABLE INSCRIPTO')")
        ' The supplier's cost centre is what the rows of his invoice name.
        Sql("INSERT INTO centro_costo (nombre, entidad_id) VALUES ('ASERRADERO', 992605)")
        Dim Iva = Sql("INSERT INTO cuenta (descripcion) VALUES ('IVA CREDITO FISCAL 21%')")
        Sql("INSERT INTO impuesto (nombre, tipo, grupo, valor, cuenta_id, orden) VALUES ('IVA 21', 'CREDITO', 'IVA', 21, @p0, 1)", Iva)
        Sql("INSERT INTO banco_sucursal (id, nombre) VALUES (992610, 'BANCO SUR CENTRO')")
        Dim CuentaBanco = Sql("INSERT INTO banco_sucursal_cuenta (banco_sucursal_id, descripcion) VALUES (992610, 'CTA CTE')")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Compra = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-03-10')")
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, 992605, 1, '2016-03-10', 'COMPRA', 'A', '0002-00000311')", Compra)
        ' The expense's process gets a new category, GASTO BANCARIO, whose id comes from the inner
        ' insert.
        Dim Gasto = Sql("INSERT INTO proceso (proceso_cat_id, sucursal_id, fechahora) VALUES (@p0, 1, '2016-03-15')", Sql("INSERT INTO proceso_cat (descripcion) VALUES ('GASTO BANCARIO')"))
        Sql("INSERT INTO banco_gasto (proceso_id, banco_sucursal_cuenta_id, fecha) VALUES (@p0, @p1, '2016-03-15')", Gasto, CuentaBanco)
        Dim Libro = Sql("INSERT INTO libro_iva (periodo, tipo, sucursal_id) VALUES ('2016-03-01', 'COMPRA', 1)")
        ' Each tuple holds a process, an entity and a VAT amount; the bank expense uses entity 0.
        For Each Asiento In {(Compra, 992605, 210), (Gasto, 0, 21)}
            ' The entry's due date is copied from its process's date, and each entry is then
            ' linked to the book.
            Dim Id = Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, debe, vencimiento) SELECT id, @p1, @p2, @p3, fechahora FROM proceso WHERE id = @p0", Asiento.Item1, Iva, Asiento.Item2, Asiento.Item3)
            Sql("INSERT INTO libro_iva_linea (libro_iva_id, libro_diario_id) VALUES (@p0, @p1)", Libro, Id)
        Next
        Dim Frm = Abrir("LibroComprasDetallado", #2016-03-01#, #2016-03-31#)
        Assert.Empty(Pulsar(Frm))
        Dim Texto = Listado(Frm)
        Assert.Contains("| IVA   21% | ASERRADERO | 10/3/2016 12:00:00 a. m. | FCC A 0002-00000311 | MADERERA SA | 30-1 | 0 | 0 | 210,0000 | 1", Texto)
        ' The bank's VAT row is dated at the period's last day, not at the expense's date. It is
        ' named by the bank branch and its account, and shows the cuil of entity 992610, which
        ' shares its id with the bank branch.
        Assert.Contains("| IVA   21% |  | 31/3/2016 12:00:00 a. m. | GASTO BANCARIO | BANCO SUR CENTRO CTA CTE | 30-9 | 0 | 0 | 21,0000 | 1", Texto)
        ' In the book's data, the bank expense carries 992610, the bank branch's id, as
        ' proceso_id; that value is what groups the expense under its bank.
        Assert.Equal({"992610"}, Campo(Reporte(Frm), "ctbLibroIva", "proceso_id").Where(Function(p) CStr(p) <> CStr(Compra)).Select(Function(p) CStr(p)))
        Frm.Close()
    End Sub

    ' The book's net total keeps the cents of an operation's net expense.
    <Fact>
    Public Sub LibroIvaCompraDetalladoTotalNetoConCentavos()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Gasto = Sql("INSERT INTO cuenta (descripcion) VALUES ('MERCADERIA')")
        Sql("INSERT INTO gasto_tipo (descripcion, cuenta_id) VALUES ('MERCADERIA', @p0)", Gasto)
        Dim Iva = Sql("INSERT INTO cuenta (descripcion) VALUES ('IVA CREDITO FISCAL 21%')")
        Sql("INSERT INTO impuesto (nombre, tipo, grupo, valor, cuenta_id, orden) VALUES ('IVA 21', 'CREDITO', 'IVA', 21, @p0, 1)", Iva)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Proceso = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-03-10')")
        ' One process holds VAT of 21.13 and a net of 100.60.
        Dim Asiento = Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, debe, vencimiento) VALUES (@p0, @p1, 21.13, '2016-03-10')", Proceso, Iva)
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, debe, vencimiento) VALUES (@p0, @p1, 100.60, '2016-03-10')", Proceso, Gasto)
        Sql("INSERT INTO libro_iva_linea (libro_iva_id, libro_diario_id) VALUES (@p0, @p1)", Sql("INSERT INTO libro_iva (periodo, tipo, sucursal_id) VALUES ('2016-03-01', 'COMPRA', 1)"), Asiento)
        Dim Frm = Abrir("LibroComprasDetallado", #2016-03-01#, #2016-03-31#)
        Assert.Empty(Pulsar(Frm))
        ' Both values read 100.6, so the net keeps its cents instead of being rounded.
        Assert.Equal({100.6D, 100.6D}, Campo(Reporte(Frm), "ctbLibroIva", "totNeto").Select(Function(t) CDec(t)))
        Frm.Close()
    End Sub

    ' The clients' current accounts in the journal (the sub-accounts of the CTA CTE form's parent): debtors of a period
    ' with the balance before it, balances by account, the total before a date, the period by kind of operation, and a
    ' client's statement, by due date or by the date of the receipt that paid it.
    <Fact>
    Public Sub LibroDiarioCuentasCorrientesDeClientes()
        Preparar()
        Sql("UPDATE entidad SET localidad_id = @p0 WHERE id = @p1", Sql("INSERT INTO localidad (nombre) VALUES ('SALTA')"), Cliente)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Dim Madre = Sql("INSERT INTO cuenta (descripcion) VALUES ('DEUDORES')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, madre_id) VALUES ('DEUDORES POR VENTAS', @p0)", Madre)
        ' The CTA CTE payment method points at the child account, whose parent is DEUDORES.
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CTA CTE', 'CTA CTE', 'CLIENTE', @p0)", Cuenta)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Antes = Sql("INSERT INTO proceso (sucursal_id, proceso_cat_id, fechahora) VALUES (1, 1, '2016-01-15')")
        Dim Venta = Sql("INSERT INTO proceso (sucursal_id, proceso_cat_id, fechahora) VALUES (1, 1, '2016-02-10')")
        Dim Cobro = Sql("INSERT INTO proceso (sucursal_id, proceso_cat_id, fechahora) VALUES (1, 2, '2016-02-20')")
        Sql("INSERT INTO recibo (nro_recibo, proceso_id, cliente_id, sucursal_id, fechahora) VALUES (9, @p0, @p1, 1, '2016-03-02')", Cobro, Cliente)
        ' The client owes 100 before the period and 300 within it, and pays 50 within it.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento) VALUES (@p0, @p3, @p4, 1, 100, 0, '2016-01-15'), (@p1, @p3, @p4, 1, 300, 0, '2016-02-10'), (@p2, @p3, @p4, 1, 0, 50, '2016-02-20')", Antes, Venta, Cobro, Cuenta, Cliente)
        Dim Deudor = oLibroDiario.FillDeudores(#2016-02-01#, #2016-02-29#).Single
        ' For February this gives debe 300, haber 50 and a SaldoAnte of 100 from January.
        Assert.Equal({300D, 50D, 100D}, {Deudor.debe, Deudor.haber, Deudor.SaldoAnte})
        Dim PorCuenta = oLibroDiario.FillDeudoresxCuenta(#2016-02-29#).Single
        ' Up to the period's end, the account sums both sales to 400, against 50.
        Assert.Equal({CDec(Cuenta), 400D, 50D}, {CDec(PorCuenta.cuenta_id), PorCuenta.debe, PorCuenta.haber})
        Assert.Equal(100D, oLibroDiario.getSaldosCtaCte(#2016-02-01#).Single.debe)
        ' Category 1 holds the sale and category 2 the payment.
        Assert.Equal({"1 300 0", "2 0 50"}, oLibroDiario.getCtaCteXconcepto(#2016-02-01#, #2016-02-29#).OrderBy(Function(x) x.proceso_cat_id).Select(Function(x) x.proceso_cat_id & " " & x.debe.ToString("0") & " " & x.haber.ToString("0")))
        Assert.Equal({Venta, Cobro}, oLibroDiario.FillEstadoCuentaCliente(#2016-02-01#, #2016-02-29#, Cliente).Select(Function(x) x.proceso_id).OrderBy(Function(x) x))
        ' This second listing returns only the sale. The payment's process has its receipt dated
        ' in March, after the period.
        Assert.Equal({Venta}, oLibroDiario.FillByEstadoCuentaCliente(#2016-02-01#, #2016-02-29#, Cliente).Select(Function(x) x.proceso_id))
        ' The balance before February is January's 100.
        Assert.Equal(100D, oLibroDiario.FillSaldoEstadoCuentaCliente(#2016-02-01#, Cliente).Single.debe)
    End Sub

    ' Debts by due date with no branch list keep the balances before and after the period to the session's branch,
    ' as the debts themselves; an excluded client has no rows at all.
    <Fact>
    Public Sub LibroDiarioDeudoresPorVencimientoConSaldosDeLaSucursal()
        Preparar()
        Sql("INSERT INTO sucursal (id, empresa_id, nombre, nro) VALUES (2, 1, 'NORTE', 2)")
        ' The session is started again once branch 2 exists.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, madre_id) VALUES ('DEUDORES POR VENTAS', @p0)", Sql("INSERT INTO cuenta (descripcion) VALUES ('DEUDORES')"))
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CTA CTE', 'CTA CTE', 'CLIENTE', @p0)", Cuenta)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Venta = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-02-10')")
        ' FC 1 (branch 1) and FC 2 (branch 2) fall due before the period. FC 3 (branch 1) falls
        ' due within it, and FC 4 (branch 2) after it.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, vencimiento, comprobante) VALUES (@p0, @p1, @p2, 1, 100, '2016-01-10', 'FC 1'), (@p0, @p1, @p2, 2, 200, '2016-01-10', 'FC 2'), (@p0, @p1, @p2, 1, 700, '2016-02-10', 'FC 3'), (@p0, @p1, @p2, 2, 300, '2016-03-10', 'FC 4')", Venta, Cuenta, Cliente)
        ' The row with proceso_id 0 is the earlier balance: 100 from branch 1 only. Branch 2's 200
        ' and 300 are left out, and FC 3 shows as 700 under its process.
        Assert.Equal({"0 100", Venta & " 700"}, oLibroDiario.FillDeudoresGroupVencimiento(#2016-02-01#, #2016-02-29#).Select(Function(x) x.proceso_id & " " & x.debe.ToString("0")).OrderBy(Function(x) x))
        Assert.Empty(oLibroDiario.FillDeudoresGroupVencimiento(#2016-02-01#, #2016-02-29#, ExcluirEntidadID:=Cliente))
    End Sub

    ' One person's withdrawals carry his balance from before the period, and no other person's.
    <Fact>
    Public Sub RetirosPersonalesDeUnaPersonaConSuSaldoAnterior()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (992620, 'PEREZ', 'ANA'), (992621, 'GOMEZ', 'LUIS')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion) VALUES ('ANTICIPOS PERSONAL')")
        ' The parameter names the account whose entries count as personal withdrawals.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('CUENTA_ANTICIPO_PERSONAL', @p0)", CStr(Cuenta))
        Dim Antes = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2024-02-20')")
        Dim Retiro = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2024-03-05')")
        ' The first person has 20 before the period and 80 within it; the second has 30 before it.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento) VALUES (@p0, @p2, 992620, 1, 20, 0, '2024-02-20'), (@p0, @p2, 992621, 1, 0, 30, '2024-02-20'), (@p1, @p2, 992620, 1, 80, 0, '2024-03-05')", Antes, Retiro, Cuenta)
        Dim Rpt As New rptRetirosPersonales
        Rpt.CargarDatos(#2024-03-01#, #2024-03-31#, entidad.FillListByEntidadIds({992620}.ToList, ClsVariablesSesion.Instancia.getConn).Single)
        ' Campo with Nothing reads the report's own data. It holds a first row with the earlier
        ' balance of 20, then a running balance of 100, and nothing from the second person.
        Assert.Equal({"992620 20", "992620 100"}, Campo(Rpt, Nothing, "entidad_id").Zip(Campo(Rpt, Nothing, "saldo"), Function(e, s) e & " " & CDec(s).ToString("0")))
    End Sub

    ' A client's card coupon in the journal: to collect while it is due and unreconciled, pending settlement until a
    ' settlement line takes it, and among the card's entries of the period.
    <Fact>
    Public Sub LibroDiarioCuponesDeTarjeta()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Dim Tarjetas = Sql("INSERT INTO cuenta (descripcion) VALUES ('TARJETAS')")
        Dim Visa = Sql("INSERT INTO cuenta (descripcion, madre_id) VALUES ('VISA', @p0)", Tarjetas)
        ' The card payment method points at the parent TARJETAS, and the card points at its child
        ' VISA.
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('TARJETA', 'TARJETA', 'CLIENTE', @p0)", Tarjetas)
        Dim Tarjeta = Sql("INSERT INTO tarjeta (nombre, cuenta_id) VALUES ('VISA', @p0)", Visa)
        Dim Cobro = Sql("INSERT INTO tarjeta_cobro (tarjeta_id, nombre) VALUES (@p0, '1 PAGO')", Tarjeta)
        Dim Proceso = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-04-05 11:00')")
        Dim Pago = Sql("INSERT INTO pago (proceso_id, importe) VALUES (@p0, 500)", Proceso)
        ' Coupon 4711, in batch 12, covers the whole 500 of the payment.
        Dim Cupon = Sql("INSERT INTO pago_tarjeta (pago_id, pago_tarjeta_id, importe, cupon, lote) VALUES (@p0, @p1, 500, '4711', 12)", Pago, Cobro)
        ' The journal entry falls due the following month, the month in which it is to be
        ' collected.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, vencimiento) VALUES (@p0, @p1, 1, 500, '2016-05-05')", Proceso, Visa)
        Assert.Equal({"4711 500"}, oLibroDiario.FillCuponesACobrar(#2016-05-01#, #2016-05-31#).Select(Function(c) c.cupon & " " & c.debe.ToString("0")))
        ' Passing True empties the list for this unreconciled coupon.
        Assert.Empty(oLibroDiario.FillCuponesACobrar(#2016-05-01#, #2016-05-31#, True))
        ' April, the month of the sale's process, finds the coupon pending with its batch.
        Assert.Equal({"4711 12"}, oLibroDiario.FillCuponesPendientesLiq(#2016-04-01#, #2016-04-30#).Select(Function(c) c.cupon & " " & c.lote))
        ' By card in May, the single 500 entry comes back.
        Assert.Equal({500D}, oLibroDiario.FillLiquidacionesTarjetas(#2016-05-01#, #2016-05-31#, Tarjeta).Select(Function(c) c.debe))
        Sql("INSERT INTO tarjeta_liquidacion_linea (tarjeta_liquidacion_id, pago_tarjeta_id, importe) VALUES (1, @p0, 500)", Cupon)
        ' Once a settlement line takes the coupon, it is no longer pending.
        Assert.Empty(oLibroDiario.FillCuponesPendientesLiq(#2016-04-01#, #2016-04-30#))
    End Sub

    ' The sales VAT book of a month: an invoice's payment and its VAT debit make one row, dated by the invoice.
    <Fact>
    Public Sub LibroDiarioLibroDeVentasDelMes()
        Preparar()
        Dim Caja = Sql("INSERT INTO cuenta (descripcion) VALUES ('CAJA')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('EFECTIVO', 'EFECTIVO', 'CLIENTE', @p0)", Caja)
        Dim Iva = Sql("INSERT INTO cuenta (descripcion) VALUES ('IVA DEBITO FISCAL')")
        ' The VAT debit tax points at its own account, while the payment goes through the cash
        ' account.
        Sql("INSERT INTO impuesto (nombre, tipo, valor, cuenta_id) VALUES ('IVA', 'DEBITO', 21, @p0)", Iva)
        Dim Venta = Sql("INSERT INTO proceso (sucursal_id, fechahora) VALUES (1, '2016-06-08 10:00')")
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 1, '2016-06-07', 'VENTA', 'B', '0001-00000031')", Venta, Cliente)
        ' Within the sale's process, 121 comes in as cash against 21 of VAT.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento) VALUES (@p0, @p1, @p3, 1, 121, 0, '2016-06-08'), (@p0, @p2, @p3, 1, 0, 21, '2016-06-08')", Venta, Caja, Iva, Cliente)
        Dim Fila = oLibroDiario.FillLibroVenta(#2016-06-01#, #2016-06-30#).Single
        Assert.Equal({121D, 21D}, {Fila.total, Fila.iva})
        ' The row's date comes from the invoice, a day before the process.
        Assert.Equal(#2016-06-07#, Fila.Fecha)
    End Sub

End Class
