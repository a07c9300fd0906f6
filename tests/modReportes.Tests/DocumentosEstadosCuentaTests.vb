Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The account statements as other modules print them: entities from rows in MariaDB, CargarDatos, the listing.</summary>
Public Class DocumentosEstadosCuentaTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The session on branch 1 with pesos, and the client PEREZ, ANA; returns it loaded.</summary>
    Private Shared Function Cliente() As cliente
        ' The session starts on branch 1 before any row is written, and every row below uses
        ' sucursal_id 1 to match it.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The currency gets the fixed id 1 and the name PESOS; the listings look for "1 | PESOS"
        ' as cells.
        Sql("INSERT INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        ' The town ORAN reappears in the debtors' list as its "Localidad: ORAN" group.
        Dim Localidad = Sql("INSERT INTO localidad (nombre) VALUES ('ORAN')")
        Dim Id = Sql("INSERT INTO entidad (apellido, nombre, localidad_id) VALUES ('PEREZ', 'ANA', @p0)", Localidad)
        Sql("INSERT INTO cliente (entidad_id, sucursal_id) VALUES (@p0, 1)", Id)
        ' ClsEnumerados.Instancia is replaced after each batch of inserts, here and in the setups
        ' below. The instance the reports use is then created after the rows they may read.
        ClsEnumerados.Instancia = New ClsEnumerados
        ' Single throws unless exactly one client comes back for the id just inserted.
        Return cliente.FillListByClienteIds(New List(Of Integer) From {Id}, ClsVariablesSesion.Instancia.getConn).Single
    End Function

    ''' <summary>A process of the category given (a new one by name) on the date given; returns its id.</summary>
    Private Shared Function Proceso(Categoria As String, Fecha As Date) As Integer
        ' Each call inserts a new category, even for a repeated name, so two VENTA processes have
        ' different categories. fechahora and fecha_operacion both take the same @p1.
        Dim Cat = Sql("INSERT INTO proceso_cat (descripcion) VALUES (@p0)", Categoria)
        Return Sql("INSERT INTO proceso (proceso_cat_id, sucursal_id, fechahora, fecha_operacion) VALUES (@p0, 1, @p1, @p1)", Cat, Fecha)
    End Function

    ''' <summary>
    ''' The client's current account (CTA CTE of clients): an invoice of 300 before May 2019, in May an
    ''' invoice of 1000 (FC B 0001-00000010) and a receipt of 400 (nro 77).
    ''' </summary>
    Private Shared Sub CuentaCorriente(Cli As cliente)
        ' All journal lines of this setup are booked on account 11410000. The clients' CTA CTE
        ' payment method inserted next points to this account.
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11410000, 0, 'DEUDORES POR VENTAS')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 11410000)")
        ' The April invoice 0001-00000009 makes the balance before May. Its number must not show
        ' among the May lines of the plain statement.
        Dim Antes = Proceso("VENTA", #2019-04-10#)
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 1, '2019-04-10', 'VENTA', 'B', '0001-00000009')", Antes, Cli.id)
        Dim Venta = Proceso("VENTA", #2019-05-10#)
        ' The May invoice carries the remark MESA, which the Garsania and Zentanix statements show
        ' only on its own row.
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, observacion) VALUES (@p0, @p1, 1, '2019-05-10', 'VENTA', 'B', '0001-00000010', 'MESA')", Venta, Cli.id)
        Dim Cobro = Proceso("COBRO", #2019-05-20#)
        Sql("INSERT INTO recibo (proceso_id, nro_recibo, tipo, cliente_id, sucursal_id, fechahora) VALUES (@p0, 77, 'X', @p1, 1, '2019-05-20')", Cobro, Cli.id)
        ' Positional parameters are @p0 Antes, @p1 Venta, @p2 Cobro and @p3 the client. The
        ' balance before May is 300 (April debit). After May it is 300 + 1000 − 400 = 900, which
        ' the July statement shows. The invoice falls due 2019-06-10 and the receipt 2019-05-20.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante) VALUES " &
            "(@p0, 11410000, @p3, 1, 300, 0, '2019-04-10', 'FC 9'), (@p1, 11410000, @p3, 1, 1000, 0, '2019-06-10', 'FC 10'), (@p2, 11410000, @p3, 1, 0, 400, '2019-05-20', 'RE 77')",
            Antes, Venta, Cobro, Cli.id)
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    ' The statements of a client's account (rptMovimientosCtaCte at the session's branch): the balance before May, the invoice and the receipt of May;
    ' no balance row shows the remarks of the invoice (MESA).
    <Fact>
    Public Sub EstCtaGarsania_SaldoAnteriorFacturaYRecibo()
        Dim Cli = Cliente()
        CuentaCorriente(Cli)
        ' One loop checks the same May period in all four reports. Each report is built on the
        ' session.
        For Each Rpt As Telerik.Reporting.Report In {New rptEstCtaGarsania(ClsVariablesSesion.Instancia), New rptEstCtaGarsania_AntesDeT2019(ClsVariablesSesion.Instancia), New rptEstCtaZentanix(ClsVariablesSesion.Instancia), New rptMovimientosCtaCte(ClsVariablesSesion.Instancia)}
            ' rptMovimientosCtaCte's CargarDatos also takes the branch. CallByName calls the
            ' method by name, so one loop serves CargarDatos methods with different parameter
            ' lists.
            If TypeOf Rpt Is rptMovimientosCtaCte Then
                CallByName(Rpt, "CargarDatos", CallType.Method, #2019-05-01#, #2019-05-31#, Cli, ClsVariablesSesion.Instancia.Sucursal)
            Else
                CallByName(Rpt, "CargarDatos", CallType.Method, #2019-05-01#, #2019-05-31#, Cli)
            End If
            ' The assertions search for cells joined by " | " in the text Listar returns.
            Dim Listado = ReportProcessor.Listar(Rpt)
            ' This is the invoice row: debit 1000, credit 0, currency 1 PESOS, due 2019-06-10. The
            ' date is built with ToString so the expected text follows the current culture.
            Assert.Contains("| 1000,0000 | 0,0000 | 1000,0000000000 | 0,0000000000 | 1 | PESOS | 0 | " & #2019-06-10#.ToString, Listado)
            Assert.Contains("| FC B 0001-00000010 | ", Listado)
            Assert.Contains("| RE 77 | 1 | RE X 77 | ", Listado)
            ' The 300 balance row from the April invoice.
            Assert.Contains("0 | 0 | 300,0000 | 0 | 300,0000000000 |", Listado)
            ' The balance row is labelled with the first day of the period, 2019-05-01.
            Assert.Contains(" Saldo Anterior | 1 | Saldo al " & #2019-05-01#.ToShortDateString & " | ", Listado)
            ' These checks apply to every report except Zentanix. They read the first row of
            ' ctbTodo: currency name, the invoice's full number and its operation date.
            If TypeOf Rpt IsNot rptEstCtaZentanix Then Assert.Equal(New Object() {"PESOS", "FC B 0001-00000010", #2019-05-10#}, {Campo(Rpt, "ctbTodo", "vMonedaBase")(0), Campo(Rpt, "ctbTodo", "vDetalle")(0), Campo(Rpt, "ctbTodo", "fecha_operacion")(0)})
            If TypeOf Rpt IsNot rptEstCtaZentanix Then Assert.Equal(New Object() {True, True}, {Campo(Rpt, "ctbTodo", "marca1")(0), Campo(Rpt, "ctbTodo", "marca2")(0)})
            ' In these two reports all four rows of ctbTodo are flagged as total rows.
            If TypeOf Rpt Is rptEstCtaGarsania_AntesDeT2019 OrElse TypeOf Rpt Is rptMovimientosCtaCte Then Assert.Equal(New Object() {True, True, True, True}, Campo(Rpt, "ctbTodo", "filaTotal"))
            ' Garsania's three rows carry the remark only on the invoice. Zentanix below has four
            ' rows, with the account's description on the second.
            If TypeOf Rpt Is rptEstCtaGarsania Then Assert.Equal(New Object() {"MESA", "", ""}, Campo(Rpt, "ctbTodo", "vObservaciones"))
            If TypeOf Rpt Is rptEstCtaZentanix Then Assert.Equal(New Object() {"MESA", "DEUDORES POR VENTAS", "", ""}, Campo(Rpt, "ctbTodo", "observacion"))
        Next
    End Sub

    ' With only branch 1 chosen, both statements leave out the invoice of branch 2, as their balance and debts do.
    <Fact>
    Public Sub EstCtaGarsania_SoloLasSucursalesElegidas()
        Dim Cli = Cliente()
        CuentaCorriente(Cli)
        ' A 700 invoice on branch 2 with its own journal line; it falls inside May, so only the
        ' branch filter can drop it.
        Dim Otra = Proceso("VENTA", #2019-05-15#)
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 2, '2019-05-15', 'VENTA', 'B', '0002-00000011')", Otra, Cli.id)
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante) VALUES (@p0, 11410000, @p1, 2, 700, 0, '2019-05-15', 'FC 11')", Otra, Cli.id)
        ' Declared As Object, so CargarDatos and ReportParameters are called late-bound on both
        ' report types.
        For Each Rpt As Object In {New rptEstCtaGarsania(ClsVariablesSesion.Instancia), New rptEstCtaGarsania_AntesDeT2019(ClsVariablesSesion.Instancia)}
            Rpt.CargarDatos(#2019-05-01#, #2019-05-31#, Cli)
            ' The branch list is set after CargarDatos and before rendering; the listing then
            ' leaves out everything of branch 2.
            Rpt.ReportParameters("parSucursales").Value = New List(Of Integer) From {1}
            Dim Listado = ReportProcessor.Listar(Rpt)
            Assert.Contains("| FC B 0001-00000010 | ", Listado)
            Assert.DoesNotContain("0002-00000011", Listado)
        Next
    End Sub

    ' The plain statement: the balance before May, then the lines of May (the invoice falls due in June); the total adds the balance.
    ' July, with no lines, still shows the balance before it.
    <Fact>
    Public Sub EstadoCuentaCliente_SaldoAnteriorYMovimientosPorFecha()
        Dim Cli = Cliente()
        CuentaCorriente(Cli)
        Dim Rpt As New rptEstadoCuentaCliente(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#2019-05-01#, #2019-05-31#, Cli)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The opening balance is the April 300, formatted as currency in the current culture.
        Assert.Contains("txtSaldo: " & String.Format("{0:C2}", 300D), Listado)
        Assert.Equal(300D, CDec(Rpt.ReportParameters("saldoAnterior").Value))
        ' The receipt appears as a negative amount, −400.
        Assert.Contains("| Re-X | 77 |  | -400,0000 | ", Listado)
        Assert.DoesNotContain("0001-00000009", Listado)
        ' A new report instance for the July load; with no July lines its balance is the 900
        ' worked out above.
        Rpt = New rptEstadoCuentaCliente(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#2019-07-01#, #2019-07-31#, Cli)
        Assert.Contains("txtSaldo: " & String.Format("{0:C2}", 900D), ReportProcessor.Listar(Rpt))
        Assert.Equal(900D, CDec(Rpt.ReportParameters("saldoAnterior").Value))
    End Sub

    ' The member's statement: the lines falling due in May (the invoice falls due in June).
    <Fact>
    Public Sub EstCtaAsoc_LineasQueVencenEnElPeriodo()
        Dim Cli = Cliente()
        CuentaCorriente(Cli)
        Dim Rpt As New rptEstCtaAsoc(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#2019-05-01#, #2019-05-31#, Cli)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' Only the receipt falls due within May (2019-05-20). The invoice, due 2019-06-10, must be
        ' absent.
        Assert.Contains("| 0,0000 | 400,0000 | " & #2019-05-20#.ToString & " | 1 |  | RE X 77 | ", Listado)
        Assert.DoesNotContain("FC B 0001-00000010", Listado)
    End Sub

    ' The supplier's statement: the purchase invoice of May on the supplier current account, and the pending delivery notes beneath.
    <Fact>
    Public Sub EstCtaProvGarsania_FacturaDeCompraDelPeriodo()
        ' Called only for the session and the currency; the client it returns is not used.
        Cliente()
        Dim Ent = Sql("INSERT INTO entidad (apellido) VALUES ('ACME SA')")
        ' Prov is the proveedor id, used to load the supplier. The invoice and the journal line
        ' take the entity id Ent instead.
        Dim Prov = Sql("INSERT INTO proveedor (entidad_id, razon_social) VALUES (@p0, 'ACME SA')", Ent)
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (21100000, 0, 'PROVEEDORES')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CTA CTE PROV', 'CTA CTE', 'PROVEEDOR', 21100000)")
        Dim Compra = Proceso("COMPRA", #2019-05-12#)
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 1, '2019-05-12', 'COMPRA', 'A', '0003-00000042')", Compra, Ent)
        ' The purchase is a 2500 credit on the supplier account 21100000.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, comprobante) VALUES (@p0, 21100000, @p1, 1, 0, 2500, '2019-05-12', 'FC 42')", Compra, Ent)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptEstCtaProvGarsania(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#2019-05-01#, #2019-05-31#, proveedor.FillListByIDS(New List(Of Integer) From {Prov}, ClsVariablesSesion.Instancia.getConn).Single)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The journal's voucher FC 42 sits beside the invoice's full number, prefixed "Fc A".
        Assert.Contains("| FC 42 | Fc A 0003-00000042 | " & #2019-05-12#.ToString, Listado)
        Assert.Contains("| 0,0000 | 2500,0000 | ", Listado)
        Assert.Contains("[Remitos Pendientes]", Listado)
    End Sub

    ' The new statement: the balance before May and the lines of May with their payment; the balance invoiced, and the advance left (500 received, 200 deducted) shown apart.
    <Fact>
    Public Sub NuevoEstadoCuentaCliente_SaldoFacturadoYAnticipo()
        Dim Cli = Cliente()
        CuentaCorriente(Cli)
        Dim Servicio = Sql("INSERT INTO servicio (descripcion, tipo) VALUES ('ANTICIPO', 'ANTICIPO')")
        ' Two invoices without a process, each with one ANTICIPO line. The advance left is 500 +
        ' (−200) = 300, the figure in tbxAnticipoResultado.
        For Each Precio In {500, -200}
            Dim Fc = Sql("INSERT INTO factura (entidad_id, sucursal_id, fecha, tipo_factura, tipo) VALUES (@p0, 1, '2019-05-02', 'VENTA', 'B')", Cli.id)
            Sql("INSERT INTO factura_linea (factura_id, servicio_id, cantidad, precio) VALUES (@p0, @p1, 1, @p2)", Fc, Servicio, Precio)
        Next
        Dim Rpt As New rptNuevoEstadoCuentaCliente(ClsVariablesSesion.Instancia)
        Rpt.CargarDatos(#2019-05-01#, #2019-05-31#, Cli)
        Dim Listado = ReportProcessor.Listar(Rpt)
        ' The balance row is dated at the period's start and carries the April 300 as a debit.
        Assert.Contains("| Saldo al " & #2019-05-01#.ToShortDateString & " | 0 | " & #2019-05-01#.ToString & " | 300,0000 | 0 | ", Listado)
        Assert.Contains("| RE 77 | 1 | " & #2019-05-20#.ToString & " | 0 | 400,0000 | " & #2019-05-20#.ToString & " | " & #2019-05-20#.ToShortDateString & " | Rec 77", Listado)
        ' The invoiced balance and the advance are separate text boxes, each formatted as
        ' currency.
        Assert.Contains("tbxSaldoFacturadoResultado: " & String.Format("{0:c}", -100D), Listado)
        Assert.Contains("tbxAnticipoResultado: " & String.Format("{0:c}", 300D), Listado)
    End Sub

    ' The debtors' list: a sale in three instalments of 300 with the first paid leaves two owed (600), with the seller's and the town's groups;
    ' a sale without point of sale owes two of 200 (400).
    <Fact>
    Public Sub MorososDistribuidoraBelvitix_CuotasImpagas()
        Dim Cli = Cliente()
        ' This test writes the account and payment method itself instead of calling
        ' CuentaCorriente, so no April or May lines exist.
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11410000, 0, 'DEUDORES POR VENTAS')")
        Sql("INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id) VALUES ('CUENTA CORRIENTE', 'CTA CTE', 'CLIENTE', 11410000)")
        ' Point of sale number 3 is listed as "0003 - MOSTRADOR".
        Dim PtoVta = Sql("INSERT INTO pto_vta (sucursal_id, nro, descripcion) VALUES (1, 3, 'MOSTRADOR')")
        Dim Venta = Proceso("VENTA", #2019-05-10#)
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, pto_vta_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, ticket_proforma) VALUES (@p0, @p1, 1, @p2, 1, '2019-05-10', 'VENTA', 'B', '0003-00000010', 'F-55')", Venta, Cli.id, PtoVta)
        Dim Cobro = Proceso("COBRO", #2019-06-10#)
        ' @p0 Venta, @p1 Cobro, @p2 the client. Three instalments of 300 fall due in June, July
        ' and August. The collection credits 300 on instalment 1, so instalments 2 and 3 remain: 2
        ' × 300 = 600 owed.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, cuota, cuotas, vencimiento, comprobante) VALUES " &
            "(@p0, 11410000, @p2, 1, 300, 0, 1, 3, '2019-06-10', 'FC 10'), (@p0, 11410000, @p2, 1, 300, 0, 2, 3, '2019-07-10', 'FC 10'), (@p0, 11410000, @p2, 1, 300, 0, 3, 3, '2019-08-10', 'FC 10'), " &
            "(@p1, 11410000, @p2, 1, 0, 300, 1, 3, '2019-06-10', 'FC 10')", Venta, Cobro, Cli.id)
        ' A second sale, without point of sale: two instalments of 200 owed.
        Dim Venta2 = Proceso("VENTA", #2019-05-12#)
        Sql("INSERT INTO factura (proceso_id, entidad_id, sucursal_id, usuario_id, fecha, tipo_factura, tipo, nro_factura, ticket_proforma) VALUES (@p0, @p1, 1, 1, '2019-05-12', 'VENTA', 'B', '0003-00000011', 'F-56')", Venta2, Cli.id)
        ' Two instalments of 200, neither paid: 400 owed.
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, cuota, cuotas, vencimiento, comprobante) VALUES " &
            "(@p0, 11410000, @p1, 1, 200, 0, 1, 2, '2019-06-12', 'FC 11'), (@p0, 11410000, @p1, 1, 200, 0, 2, 2, '2019-07-12', 'FC 11')", Venta2, Cli.id)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Rpt As New rptMorososDistribuidoraBelvitix(ClsVariablesSesion.Instancia)
        ' CargarDatos takes no arguments here; the rows come from the database.
        Rpt.CargarDatos()
        ' One row per sale with unpaid instalments.
        Assert.Equal(2, Rpt.CantidadFilas)
        Dim Listado = ReportProcessor.Listar(Rpt)
        Assert.Contains("| 0003 - MOSTRADOR | 1 | admin | ADMINISTRADOR | CUENTA CORRIENTE | ", Listado)
        ' The first sale's row: 3 instalments, 300 each, ticket F-55, 600 owed, client PEREZ, ANA.
        Assert.Contains("| 3 | 1 | 300,0000 | F-55 | 600,0000 | 0 | PEREZ, ANA | ", Listado)
        Assert.Contains("| Vendedor: admin | ", Listado)
        Assert.Contains("| Localidad: ORAN | Convenio | CUENTA CORRIENTE | ", Listado)
        ' The second sale's row: 2 instalments of 200, ticket F-56, 400 owed.
        Assert.Contains("| 2 | 0 | 200,0000 | F-56 | 400,0000 | 0 | PEREZ, ANA | ", Listado)
    End Sub

End Class
