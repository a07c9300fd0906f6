' Builds a supplier account-statement report from ledger entries, filled into crosstabs when the
' report binds its data. BuscarDatosEstCta runs first and fills the class-level lists that the row
' projections draw on: ledger entries for the period, the related invoices, expenses, payments and
' payment orders, and the entries before the period. In advanced mode the handler also binds
' pending payments, advances, an estimated final balance and a pending-delivery-notes subreport.
' Each optional section is shown only when its list has rows, and a warning box appears when no
' section has anything to show.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Imports modEntities

Partial Public Class rptEstCtaProvGarsania
    Inherits Telerik.Reporting.Report

    Friend WithEvents ctbEstadoCuenta As Telerik.Reporting.Crosstab
    Friend WithEvents txtECComprobante As Telerik.Reporting.TextBox
    Friend WithEvents ctbPendientes As Telerik.Reporting.Crosstab
    Friend WithEvents txtPagosPend As Telerik.Reporting.TextBox
    Friend WithEvents ctbSaldo As Telerik.Reporting.Crosstab
    Friend WithEvents txtRemitos As Telerik.Reporting.TextBox
    Friend WithEvents ctbAnticipos As Telerik.Reporting.Crosstab
    Friend WithEvents txtAnticipos As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Runs once when the report binds. Data loading and every DataSource assignment happen here,
    ''' so the crosstabs only see lists filled during this call.
    ''' </summary>
    Private Sub rptEstCtaProvGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        BuscarDatosEstCta()

        ' Any entry due before the period start is given a due date one day before desde, so older
        ' debts group ahead of the period. For example, with desde on the 10th, an entry due on
        ' the 3rd is shown as due on the 9th. Amounts are kept in their own currency in debe/haber
        ' and converted through Moneda.Cotizar into the vDebePeso/vHaberPeso columns.
        Me.ctbEstadoCuenta.DataSource =
            (From l In lstLD
             Select New With {
                                .id = l.id,
                                .cuenta_id = l.cuenta_id,
                                .libro_diario_id = l.id,
                                .comprobante = l.comprobante,
                                .v_comprobante = getComprobante(l),
                                .vencimiento = If(l.vencimiento < desde, desde.AddDays(-1), l.vencimiento),
                                .fecha = getFechaCompro(l),
                                .debe = l.debe, .haber = l.haber,
                                .proceso_id = l.proceso_id,
                                .moneda_id = l.Moneda.v_Base_o_Moneda.id,
                                .cuota = l.cuota,
                                .cuota_cuotas = l.cuota_cuotas,
                                .vDebePeso = l.Moneda.Cotizar(l.debe),
                                .vHaberPeso = l.Moneda.Cotizar(l.haber),
                                .v_Moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                                .cant = getCantidad(l),
                                .saldo = l.saldo, .pagoAnulado = getPagoAnulado(l)
                            }).ToList

        ' Only advanced mode loads the pending, advance and final-balance sections. The other
        ' branch hides all of them along with the delivery-notes subreport.
        If modoAvanzado Then
            BuscarDatosPend()

            ' getOrdenPago is called once per projected field for the same row. An order number of
            ' 0 gives a "Pagos al" label with the period start date. Any other number is passed to
            ' CerosAIzq with width 8 and fill "0". The pagado columns are always zero here.
            Me.ctbPendientes.DataSource =
            (From p In lstPend
             Select New With {
                 .nro_orden = getOrdenPago(p).nro_orden,
                 .v_comprobante = If(getOrdenPago(p).nro_orden = 0, "Pagos al " & desde.Date, "O.Pago " & CerosAIzq(getOrdenPago(p).nro_orden, 8, "0", True)),
                 .vencimiento = getOrdenPago(p).fechahora,
                 .id = p.id, .apagar = p.apagar,
                 .pagado = 0, .apagar_peso = p.v_APagarPeso,
                 .pagado_peso = 0, .orden_pago_id = getOrdenPago(p).id, .moneda_id = p.apagar_moneda_id,
                 .v_Moneda = If(p.apagar_moneda_id = 1, p.APagarMoneda.v_Base_o_Moneda.nombre, p.APagarMoneda.v_BaseYCotizacion),
                 .saldo = p.v_saldo
             }).ToList

            BuscarDatosAntic()

            ' The inner join keeps only advance entries whose proceso_id matches an id in
            ' lstProcAntic. An entry with no matching process is dropped, and one matching several
            ' processes appears once per match.
            Me.ctbAnticipos.DataSource =
            (From l In lstAntic
             Join p In lstProcAntic
             On l.proceso_id Equals p.id
             Select New With {
                .comprobante = l.comprobante,
                .v_comprobante = getComprobante(l),
                .vencimiento = l.vencimiento, .fecha = getFechaCompro(l),
                .debe = l.debe, .haber = l.haber, .vDebePeso = l.Moneda.Cotizar(l.debe), .vHaberPeso = l.Moneda.Cotizar(l.haber),
                .proceso_id = l.proceso_id, .moneda_id = l.moneda_id,
                .v_Moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                .saldo = l.saldo
                         }).ToList

            ' Each row of lstSaldoFinal becomes one line labelled with the end date hasta. The
            ' balance is given in its own currency and converted to the base currency through
            ' Moneda.Cotizar.
            Me.ctbSaldo.DataSource =
            (From l In lstSaldoFinal
             Select New With {
                 .v_comprobante = "SALDO FINAL ESTIMADO al " & hasta.Date,
                .moneda_id = l.moneda_id,
                .v_Moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                .saldo = l.saldo, .vSaldoPesos = l.Moneda.Cotizar(l.saldo)
             }).ToList

            ' The subreport is loaded for the current supplier's entity and attached to
            ' srpRemitos.
            Dim srp As New rptRemitosPendientes(ClsVariablesSesion.Instancia)

            srp.CargarDatos(proveedor.Entidad)
            Me.srpRemitos.ReportSource = srp

            ' A subreport whose crosstab got no data source is hidden together with its caption.
            ' txtRemitos.Visible is read again below to decide whether the whole report is empty.
            If srp.ctbRemitos.DataSource Is Nothing Then
                Me.txtRemitos.Visible = False
                Me.srpRemitos.Visible = False
            End If

            Me.txtPagosPend.Visible = lstPend.Count > 0
            Me.ctbPendientes.Visible = lstPend.Count > 0

            Me.txtAnticipos.Visible = lstAntic.Count > 0
            Me.ctbAnticipos.Visible = lstAntic.Count > 0

            ' The estimated balance is shown when there are pending payments or advances, even if
            ' lstSaldoFinal itself has no rows.
            Me.ctbSaldo.Visible = lstPend.Count > 0 Or lstAntic.Count > 0
        Else
            Me.txtPagosPend.Visible = False
            Me.ctbPendientes.Visible = False

            Me.txtAnticipos.Visible = False
            Me.ctbAnticipos.Visible = False

            Me.ctbSaldo.Visible = False

            Me.txtRemitos.Visible = False
            Me.srpRemitos.Visible = False
        End If

        ' The warning appears only when the ledger, pending and advance lists are all empty and
        ' the delivery-notes caption is hidden. In basic mode that caption is always hidden, so
        ' the check rests on the three lists alone.
        If lstLD.Count = 0 And lstPend.Count = 0 And lstAntic.Count = 0 And Not Me.txtRemitos.Visible Then
            MessageBox.Show("No se encontraron resultados para la fecha indicada.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' Formatting is applied last, after the DataSources are set and visibility has been
        ' decided.
        ClsRegl.FormatearItem("txtECComprobante", Me)
    End Sub

    ''' <summary>
    ''' Fills lstLD and every list derived from it, then loads the balance entries dated before the
    ''' period. It ends by calling SetearSaldosEstCta.
    ''' </summary>
    Private Sub BuscarDatosEstCta()
        ' The report parameter parAnulados decides whether annulled entries are included, in both
        ' this query and the opening-balance query.
        Dim anulados = CBool(Me.ReportParameters("parAnulados").Value)

        lstLD = libro_diario.FillListCuentaProvGarsania(ClsVariablesSesion.Instancia.getConn, desde, hasta, proveedor.entidad_id, 0, conciliados, reg_real, Not modoAvanzado, False, anulados)

        lstLD.FindAll(Function(x) x.vencimiento.Year = 2016)

        ' Grouping by proceso_id and taking the first of each group gives one id per distinct
        ' process. These ids drive the invoice, expense, payment and withholding lookups below.
        lstProcIds = (From l In lstLD
                  Group By Key = l.proceso_id Into gr = Group
                  Select gr.First.proceso_id).ToList
        lstFac = factura.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)

        ' Invoice lines are fetched only when at least one invoice was found. Otherwise lstLinFac
        ' keeps whatever value it already had.
        If lstFac.Count > 0 Then
            Dim ids As List(Of Integer) = (From fac In lstFac Select fac.id).ToList
            lstLinFac = factura_linea.FillListByFacturaIDS(ids, ClsVariablesSesion.Instancia.getConn)
        End If

        lstGas = gasto.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)

        If lstGas.Count > 0 Then
            Dim ids As List(Of Integer) = (From fac In lstGas Select fac.id).ToList
            lstLinGas = gasto_linea.FillListByGastoIds(ids, ClsVariablesSesion.Instancia.getConn)
        End If

        lstPagProv = pago_prov.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)

        If lstPagProv.Count > 0 Then
            ' Payment orders are looked up by the distinct orden_pago_id values of the supplier
            ' payments.
            Dim idsOpgos As List(Of Integer) = (From pp In lstPagProv Select pp.orden_pago_id).Distinct.ToList
            lstOrdPag = orden_pago.FillListByIds(idsOpgos, ClsVariablesSesion.Instancia.getConn)
        End If

        lstOrdPagRet = orden_pago_retencion.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)

        If lstOrdPagRet.Count > 0 Then
            Dim idsOpgos As List(Of Integer) = (From ppr In lstOrdPagRet Select ppr.orden_pago_id).Distinct.ToList
            lstOrdPag.AddRange(orden_pago.FillListByIds(idsOpgos, ClsVariablesSesion.Instancia.getConn))
        End If

        ' This second pass takes payments tied to a ledger entry, collects those entries'
        ' processes, and loads every payment and withholding of those processes. Their payment
        ' orders are then added as well.
        Dim lstPP = lstPagProv.FindAll(Function(x) x.libro_diario_id > 0)
        Dim procId As List(Of Integer) = (From p In lstPP Select p.LibroDiario.proceso_id).Distinct.ToList

        Dim listPP As List(Of pago_prov) = pago_prov.FillListByProcesoIds(procId, ClsVariablesSesion.Instancia.getConn)
        If listPP.Count > 0 Then
            lstPagProv.AddRange(listPP)
            Dim idsOpgos As List(Of Integer) = (From pp In listPP Select pp.orden_pago_id).Distinct.ToList
            lstOrdPag.AddRange(orden_pago.FillListByIds(idsOpgos, ClsVariablesSesion.Instancia.getConn))
        End If

        Dim listOpgoR As List(Of orden_pago_retencion) = orden_pago_retencion.FillListByProcesoIds(procId, ClsVariablesSesion.Instancia.getConn)
        If listOpgoR.Count > 0 Then
            lstOrdPagRet.AddRange(listOpgoR)
            Dim idsOpgos As List(Of Integer) = (From pp In listOpgoR Select pp.orden_pago_id).Distinct.ToList
            lstOrdPag.AddRange(orden_pago.FillListByIds(idsOpgos, ClsVariablesSesion.Instancia.getConn))
        End If

        ' Orders found through annulling processes are added. The grouping on the next line then
        ' removes duplicates, since the same order can come in through several of these lookups.
        ' Only the first order for each id is kept.
        lstOrdPag.AddRange(orden_pago.FillListByProcesoAnulaIds(lstProcIds, ClsVariablesSesion.Instancia.getConn))
        lstOrdPag = (From op In lstOrdPag Group By Key = op.id Into gr = Group Select gr.First).ToList

        'Busco los saldos que van a afectar solo a la cuenta. 
        lstSalECIni = libro_diario.FillListCuentaProvGarsania(ClsVariablesSesion.Instancia.getConn, Nothing, desde.AddDays(-1), proveedor.entidad_id, 0, conciliados, reg_real, Not modoAvanzado, True, anulados)
        ' The preceding query has no start date and ends the day before desde, so it returns what
        ' was owed before the period. The final True flag is the only argument that differs from
        ' the main ledger query apart from the dates. SetearSaldosEstCta then works from these
        ' entries.
        SetearSaldosEstCta()
    End Sub


End Class
