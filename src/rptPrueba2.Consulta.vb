' Builds the data for a customer account report. Movements in a 31-day window, customer advances,
' deposits and installment rows are loaded first. The processes, invoices and receipts behind them
' are then loaded to label each movement. Everything is projected into one list of rows with
' identical shape and bound to both crosstab data items. AgregarSaldo must run before the
' projection, because the projection reads lstMovimientos afterwards. Option Compare Text makes
' the = string comparisons in this file text-based rather than binary.
Option Compare Text

Imports modEntities

Partial Public Class rptPrueba2
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Runs in fixed order: parameter setup, the database loads, then AgregarSaldo, the projection
    ''' and binding.
    ''' </summary>
    Private Sub EjecutarConsulta()
        ' The branch parameter lists the branches with login access and preselects the ids from
        ' lstSucursalesEnMiGrupo. The queries below filter by lstSucursalIds from
        ' Empresa.Sucursales, not by this parameter's value.
        With Me.ReportParameters("parSucursales")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin
            .Value = ClsEnumerados.Instancia.lstSucursalesEnMiGrupo.Select(Function(x) x.id).ToList()
        End With

        ' The window runs from today minus 31 days to today. Both ends are copied into every row
        ' as fechaDesde and fHasta.
        Dim dtFechaDesde As Date = ClsMain.FechaHoy.AddDays(-31)
        Dim dtFechaHasta As Date = ClsMain.FechaHoy

        ' This branch id list is passed to the advances, deposits and later-balance queries, and
        ' also narrows lst_Sucursal for the installments query.
        Dim lstSucursalIds As List(Of Integer) = ClsVariablesSesion.Instancia.Empresa.Sucursales.Select(Function(x) x.id).ToList()

        ' Keeps payment methods whose tipo is ANTICIPO and whose aplicable contains CLIENTE. The
        ' VB And evaluates both sides. The same cuenta_id may appear more than once.
        Dim lstCuentasAnticipo As List(Of Integer) = ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo.ToUpper() = "ANTICIPO" And x.aplicable.ToUpper().Contains("CLIENTE")).Select(Function(X) X.cuenta_id).ToList()
        ' Loads ledger rows on the advance accounts, using the same arguments as the deposits
        ' query except for the account list.
        Dim lstAnticipos As List(Of libro_diario) = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentasAnticipo, Date.MinValue, Date.MinValue, 3391, 0, Nothing, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucursalIds)

        ' Takes the first service whose vEsTipo("SENIA") is true. When none matches, the account
        ' list stays empty but is still passed to the query.
        Dim servicioSenia As servicio = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.vEsTipo("SENIA"))
        Dim lstCuentasSenia As New List(Of Integer)
        If servicioSenia IsNot Nothing Then
            lstCuentasSenia.Add(servicioSenia.cuenta_id)
        End If
        Dim lstSenias As List(Of libro_diario) = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentasSenia, Date.MinValue, Date.MinValue, 3391, 0, Nothing, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucursalIds)

        ' Contains on a List is a linear scan, so this filter costs branches times ids.
        Dim lstSucursales As List(Of sucursal) = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucursalIds.Contains(x.id))
        ' The installment rows are used only to set marca1 and marca2, by matching ledger row ids.
        Dim lstCuotas As List(Of libro_diario) = libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, 3391, Nothing, False, "", lstSucursales, Nothing, Nothing, Nothing, 0, False, True)

        ' Loads the account movements whose operation date falls inside the window.
        Dim lstMovimientos As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(3391, dtFechaDesde, dtFechaHasta, False, False, Nothing, Nothing, Nothing, True)

        ' Collects the distinct process ids of the movements, advances and deposits. Installment
        ' and later-balance rows add none.
        Dim lstProcesoIds As List(Of Integer) = lstMovimientos.Union(lstAnticipos).Union(lstSenias).Select(Function(x) x.proceso_id).Distinct().ToList()
        Dim lstProcesos As List(Of proceso) = proceso.FillListByProcesoIds(lstProcesoIds, ClsVariablesSesion.Instancia.getConn)

        ' Gets invoices whose own process is in the list, plus invoices whose annulment process
        ' is. Grouping by id keeps one copy, so an invoice with id 7 returned by both calls
        ' appears once.
        Dim lstFacturas As List(Of factura) = factura.FillListByProcesoIds(lstProcesoIds, ClsVariablesSesion.Instancia.getConn)
        lstFacturas = lstFacturas.Union(factura.FillListByProcesoAnuladoIds(lstProcesoIds, ClsVariablesSesion.Instancia.getConn)).ToList()
        lstFacturas = (From f In lstFacturas Group By id = f.id Into Group Select Group.First()).ToList()

        ' Loads receipts the same way as invoices: by process, by annulment process, then one copy
        ' per id.
        Dim lstRecibos As List(Of recibo) = recibo.FillListByProcesoIds(lstProcesoIds, ClsVariablesSesion.Instancia.getConn)
        lstRecibos = lstRecibos.Union(recibo.FillListByProcesoAnuladoIds(lstProcesoIds, ClsVariablesSesion.Instancia.getConn)).ToList()
        lstRecibos = (From r In lstRecibos Group By id = r.id Into Group Select Group.First()).ToList()

        ' Loads movements from the day after the window's end, restricted to the company branches.
        Dim lstSaldoPosterior As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(3391, dtFechaHasta.AddDays(1), Date.MinValue, True, True, lstSucursalIds, Nothing, Nothing, True)

        ' AgregarSaldo is called here, before bHayMovimientos and the projection. Whatever it
        ' leaves in lstMovimientos is what gets reported.
        AgregarSaldo(lstMovimientos, lstSaldoPosterior, True, lstProcesos, dtFechaDesde, dtFechaHasta)

        ' True only when both lists are non-empty. It sets filaTotal on account rows only.
        Dim bHayMovimientos As Boolean = lstMovimientos.Count > 0 And lstSaldoPosterior.Count > 0

        ' The inner Join drops any movement whose proceso_id has no loaded process. Find takes the
        ' first invoice or receipt tied to the process directly or through anulado. Missing ones
        ' become empty objects, so the id > 0 tests pick the label and date: rows with proceso_id
        ' 0 get "Saldo al" plus the start date; otherwise the invoice is used, then the receipt,
        ' then the process category plus comprobante. A marked row that is overdue gets marca2. A
        ' process-0 row due after the window's end is flagged posterior.
        Dim lstDatos = (From ld In lstMovimientos
                        Join p In lstProcesos On ld.proceso_id Equals p.id
                        Let f = lstFacturas.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id),
                            r = lstRecibos.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)
                        Select ld, p,
                            f = If(f Is Nothing, New factura(), f),
                            r = If(r Is Nothing, New recibo(), r),
                            marcado = r Is Nothing And lstCuotas.Exists(Function(x) x.id = ld.id)
                        Select id = ld.id,
                            proceso_id = ld.proceso_id,
                            debe = ld.debe,
                            haber = ld.haber,
                            vDebePeso = ld.vDebePeso,
                            vHaberPeso = ld.vHaberPeso,
                            moneda_base_id = ld.Moneda.v_Base_o_Moneda.id,
                            vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre,
                            moneda_orden = ld.Moneda.v_Base_o_Moneda.orden,
                            vencimiento = ld.vencimiento,
                            cuota = ld.cuota,
                            cuotas = ld.cuotas,
                            cuota_cuotas = ld.cuota_cuotas,
                            comprobante = ld.comprobante,
                            sucursal_id = ld.sucursal_id,
                            vDetalle = If(ld.proceso_id = 0, "Saldo al " & dtFechaDesde.ToShortDateString(), If(f.id > 0, f.v_PrefijoTipoNro, If(r.id > 0, r.v_PrefijoTipoNro, p.v_CategoriaNombre & " " & ld.comprobante))),
                            fecha_operacion = If(ld.proceso_id = 0, ld.vencimiento, If(f.id > 0, f.fecha, If(r.id > 0, r.fechahora, p.fechahora))),
                            anulado = If(f.anulado > 0 Or r.anulado > 0, "A", ""),
                            fechaDesde = dtFechaDesde,
                            fHasta = dtFechaHasta,
                            Cuenta_Descripcion = ld.Cuenta_Descripcion,
                            marca1 = marcado,
                            marca2 = marcado And ld.vencimiento < ClsMain.FechaHoy,
                            posterior = ld.proceso_id = 0 And ld.vencimiento.Date > dtFechaHasta.Date,
                            filaTotal = bHayMovimientos,
                            tipo = "CTA CTE").ToList()

        ' Advance rows repeat the account rows' property names, order and types, so VB treats them
        ' as the same anonymous type and AddRange accepts them. They skip the process join and
        ' invoice lookup. They use a fixed label, take the due date as the operation date, and
        ' carry no marks or total flag.
        lstDatos.AddRange((From ld In lstAnticipos
                           Select id = ld.id,
                               proceso_id = ld.proceso_id,
                               debe = ld.debe,
                               haber = ld.haber,
                               vDebePeso = ld.vDebePeso,
                               vHaberPeso = ld.vHaberPeso,
                               moneda_base_id = ld.Moneda.v_Base_o_Moneda.id,
                               vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre,
                               moneda_orden = ld.Moneda.v_Base_o_Moneda.orden,
                               vencimiento = ld.vencimiento,
                               cuota = ld.cuota,
                               cuotas = ld.cuotas,
                               cuota_cuotas = ld.cuota_cuotas,
                               comprobante = ld.comprobante,
                               sucursal_id = ld.sucursal_id,
                               vDetalle = "CREDITO A FAVOR",
                               fecha_operacion = ld.vencimiento,
                               anulado = "",
                               fechaDesde = dtFechaDesde,
                               fHasta = dtFechaHasta,
                               Cuenta_Descripcion = ld.Cuenta_Descripcion,
                               marca1 = False,
                               marca2 = False,
                               posterior = False,
                               filaTotal = False,
                               tipo = "CREDITO A FAVOR").ToList())

        ' Deposit rows are shaped exactly like the advance rows. They show the label SEÑAS while
        ' their tipo is SENIA.
        lstDatos.AddRange((From ld In lstSenias
                           Select id = ld.id,
                               proceso_id = ld.proceso_id,
                               debe = ld.debe,
                               haber = ld.haber,
                               vDebePeso = ld.vDebePeso,
                               vHaberPeso = ld.vHaberPeso,
                               moneda_base_id = ld.Moneda.v_Base_o_Moneda.id,
                               vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre,
                               moneda_orden = ld.Moneda.v_Base_o_Moneda.orden,
                               vencimiento = ld.vencimiento,
                               cuota = ld.cuota,
                               cuotas = ld.cuotas,
                               cuota_cuotas = ld.cuota_cuotas,
                               comprobante = ld.comprobante,
                               sucursal_id = ld.sucursal_id,
                               vDetalle = "SEÑAS",
                               fecha_operacion = ld.vencimiento,
                               anulado = "",
                               fechaDesde = dtFechaDesde,
                               fHasta = dtFechaHasta,
                               Cuenta_Descripcion = ld.Cuenta_Descripcion,
                               marca1 = False,
                               marca2 = False,
                               posterior = False,
                               filaTotal = False,
                               tipo = "SENIA").ToList())

        ' Both data items share the same list instance, so they always show identical rows.
        Me.Crosstab1.DataSource = lstDatos
        Me.ctbTodo.DataSource = lstDatos
    End Sub

End Class
