' Builds a sales summary report for a date range, optionally limited to one seller and to
' reconciled or unreconciled journal entries. CargarDatos first gathers account groups from
' payment methods, parameters, taxes and services. It then loads the journal lines of sales,
' credit notes and debit notes and joins them to their invoices. This splits the billed amounts
' into cash sales, credit sales, credit notes and debit notes. For reconciled processes it shifts
' VAT and luxury-tax amounts from invoice lines onto the income and deposit journal lines, then
' fills text boxes and crosstabs with billed, cost, margin, discount, surcharge and received
' figures. Option Compare Text makes every string comparison here, such as the tipo and
' tipo_factura checks, case-insensitive.
Option Compare Text
Imports Telerik.WinControls.UI
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptGeneralVentas
    Inherits Telerik.Reporting.Report

#Region "FUNCIONES"
    ''' <summary>
    ''' AcomodarControles runs before the Try, so its exceptions reach the caller instead of the
    ''' message box. A missing seller is passed to the queries as id 0, and conciliados is passed
    ''' through unchanged, so Nothing leaves that filter to the query methods.
    ''' </summary>
    Public Sub CargarDatos(desde As DateTime, hasta As DateTime, Optional vendedor As usuario = Nothing, Optional conciliados As Boolean? = Nothing)
        AcomodarControles()
        Try
            Dim vendedor_id As Integer = 0
            If vendedor IsNot Nothing Then vendedor_id = vendedor.id
#Region "CUENTAS SERVICIO DE AHORRO"
            Dim cuentasHaber As New List(Of cuenta)
            Dim cuentasDebe As New List(Of cuenta)
            Dim cuentasCliente As New List(Of cuenta)
            Dim cuentasClienteHaber As New List(Of cuenta)
            ' Only payment methods whose aplicable text contains CLIENTE are used, and each
            ' contributes its own account plus all its descendants. CTA CTE accounts feed the
            ' customer lists, every method except CTA CTE and VALE feeds cuentasHaber, and every
            ' method feeds cuentasDebe.
            For Each fp In ClsEnumerados.Instancia.Formas_Pago.Where(Function(fpa) fpa.aplicable.ToUpper.Contains("CLIENTE")).ToList
                Dim cuentas = cuenta.getHijosRecursive(fp.Cuenta)
                cuentas.Add(fp.Cuenta)
                If fp.tipo <> "CTA CTE" And fp.tipo <> "VALE" Then
                    cuentasHaber.AddRange(cuentas)
                End If
                If fp.tipo = "CTA CTE" Then
                    cuentasCliente.AddRange(cuentas)
                    ' The join keeps only accounts whose ingreso matches an existing account id,
                    ' so customer accounts without a counterpart add nothing here.
                    cuentasClienteHaber.AddRange((From h In cuentas Join ct In ClsEnumerados.Instancia.Cuentas On h.ingreso Equals ct.id Select ct).ToList) 'la cuenta de haber es la contrapartida, es decir la de ingreso
                End If
                cuentasDebe.AddRange(cuentas)
            Next
            Dim strcuentasHaber = StringFromLista(cuentasHaber)
            Dim strcuentasDebe = StringFromLista(cuentasDebe)

#Region "INGRESOS"
            'cuentas de ingresos
            Dim c1 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = parametro.GetValor("CUENTA INGRESOS VENTAS MERCADERIA", True))
            ' Unlike the payment and cost groups, this list holds only the descendants of the
            ' parameter account, not the account itself.
            Dim cuentasIngresoVentas = cuenta.getHijosRecursive(c1)

            'cuenta de bonificaciones
            Dim cuentaParametro As String = parametro.GetValor("CUENTA BONIFICACION VENTA", False)
            ' cuentaParametro is a String, so a non-numeric value becomes "0". If no account has
            ' id 0, Find returns Nothing and cuentaBonificacion_id stays 0, which later skips the
            ' discount totals.
            If Not IsNumeric(cuentaParametro) Then cuentaParametro = 0
            c1 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cuentaParametro)
            Dim cuentaBonificacion_id As Integer = 0
            If c1 IsNot Nothing Then
                cuentaBonificacion_id = c1.id
            End If

            'cuenta de recargos
            cuentaParametro = parametro.GetValor("CUENTA RECARGO VENTA", False)
            ' Same fallback as the discount account: a non-numeric or unmatched parameter leaves
            ' cuentaRecargo_id at 0, so surcharge lookups and the surcharge total are skipped.
            If Not IsNumeric(cuentaParametro) Then cuentaParametro = 0
            c1 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cuentaParametro)
            Dim cuentaRecargo_id As Integer = 0
            If c1 IsNot Nothing Then
                cuentaRecargo_id = c1.id
            End If


            Dim cuentasIva = (From i In ClsEnumerados.Instancia.lst_impuesto Where i.tipo = "DEBITO" Select i.Cuenta).ToList
            Dim strcuentasIva = StringFromLista(cuentasIva)

#End Region 'INGRESOS

            'cuentas de egresos
            Dim c2 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = parametro.GetValor("CUENTA COSTO MERCADERIA", True))
            Dim cuentasCostos As New List(Of cuenta)
            ' The cost group includes the parameter account itself followed by all its
            ' descendants, so lines booked directly on the parent also count as cost.
            cuentasCostos.Add(c2)
            cuentasCostos.AddRange(cuenta.getHijosRecursive(c2))

            'cuentas de servicio
            Dim cuentasServicios = (From x In ClsEnumerados.Instancia.lstServicio Select x.Cuenta).ToList
            Dim strcuentasServicios = StringFromLista(cuentasServicios)
#End Region 'CUENTAS SERVICIO DE AHORRO

            'lista de facturas sin acotar fecha
            Dim l_facturas As List(Of factura)
            Dim fd As List(Of factura)
            Dim facturas_linea As List(Of factura_linea)
            Dim notas_credito As List(Of factura_linea)
            Dim l_cred_deb As List(Of cred_deb)
            ' Loads every journal line of sales, credit notes and debit notes in the period. Later
            ' steps mutate these objects, so the totals and crosstabs below see the adjusted debe
            ' and haber values.
            Dim ld_sin_conciliados = libro_diario.FillListByVentas(desde, hasta, "", vendedor_id, Nothing, "'VENTA','NOTA DE CREDITO','NOTA DE DEBITO'", conciliados, False, Nothing)  'todos los procesos libro

            'hay que asegurarse de que si hay un concepto de haber pago en otra moneda o con importes nulos, no sean incluidos
            ld_sin_conciliados.RemoveAll(Function(x) x.moneda_id <> 1)

            'lista de procesos_ids
            Dim procesosCliente = ld_sin_conciliados.FindAll(Function(x) cuentasCliente.Exists(Function(c) c.id = x.cuenta_id)).Select(Function(x) x.proceso_id).ToList
            Dim idsProcesos = (From x In ld_sin_conciliados Select x.proceso_id).Distinct.ToList
            ' Invoices are fetched both by their own process and by an anulado process. The loop
            ' below merges the second list by invoice id, so an invoice found both ways appears
            ' once.
            l_facturas = factura.FillListByProcesoIds(idsProcesos, ClsVariablesSesion.Instancia.getConn)
            fd = factura.FillListByProcesoAnuladoIds(idsProcesos, ClsVariablesSesion.Instancia.getConn)
            For Each fdd In fd
                If Not l_facturas.Exists(Function(x) x.id = fdd.id) Then
                    l_facturas.Add(fdd)
                End If
            Next
            Dim ids = (From x In l_facturas Select x.id).ToList
            facturas_linea = factura_linea.FillListByFacturaIDS(ids, ClsVariablesSesion.Instancia.getConn)
            ' Only lines of credit-note invoices are kept; their ids drive the cred_deb lookup
            ' that links them to the sale lines they reverse.
            notas_credito = (From fl In facturas_linea Join f In l_facturas On fl.factura_id Equals f.id Where f.tipo_factura = "NOTA DE CREDITO" Select fl).ToList 'por estar dentro de los procesos, ya estan las notas de debito

            Dim idsCreditoLinea = (From x In notas_credito Select x.id).ToList
            l_cred_deb = cred_deb.FillListByCredDebLineaIDS(idsCreditoLinea, ClsVariablesSesion.Instancia.getConn)

#Region "SERVICIO DE AHORRO"
            ' Distinct process ids that have a line on a customer income counterpart account. Each
            ' of the four category queries below inner-joins on this list, so processes without
            ' such a line are left out of all billed totals.
            Dim l_factura = (From l In ld_sin_conciliados Where cuentasClienteHaber.Exists(Function(c) c.id = l.cuenta_id) Group By l.proceso_id Into Group Select Group.First.proceso_id).ToList
            ' Cash sales are income lines of VENTA invoices whose process is the invoice's own or
            ' its anulado process, excluding customer current-account processes. For example,
            ' process 50 with only an income line counts here; if it also had a CTA CTE line it
            ' would count at the next query instead.
            Dim l_ventas_contado = (From l In ld_sin_conciliados From f In l_facturas Join v In l_factura On l.proceso_id Equals v Where (l.proceso_id = f.proceso_id OrElse (f.anulado <> 0 AndAlso l.proceso_id = f.anulado)) And f.tipo_factura = "VENTA" And cuentasIngresoVentas.Exists(Function(c) c.id = l.cuenta_id) And Not procesosCliente.Contains(l.proceso_id) Select l).ToList
            Dim l_ventas_credito = (From l In ld_sin_conciliados Join f In l_facturas On l.proceso_id Equals f.proceso_id Join v In l_factura On l.proceso_id Equals v Where f.tipo_factura = "VENTA" And cuentasIngresoVentas.Exists(Function(c) c.id = l.cuenta_id) And procesosCliente.Contains(l.proceso_id) Select l).ToList
            Dim l_notas_credito = (From l In ld_sin_conciliados Join f In l_facturas On l.proceso_id Equals f.proceso_id Join v In l_factura On l.proceso_id Equals v Where f.tipo_factura = "NOTA DE CREDITO" And cuentasIngresoVentas.Exists(Function(c) c.id = l.cuenta_id) Select l).ToList
            Dim l_notas_debito = (From l In ld_sin_conciliados Join f In l_facturas On l.proceso_id Equals f.proceso_id Join v In l_factura On l.proceso_id Equals v Where f.tipo_factura = "NOTA DE DEBITO" And cuentasIngresoVentas.Exists(Function(c) c.id = l.cuenta_id) Select l).ToList
            Dim l_facturacion = l_ventas_contado.Union(l_ventas_credito).Union(l_notas_credito).Union(l_notas_debito).ToList

            Dim idServicioSena As String = parametro.GetValor("SERVICIO SENA", False)
            ' An empty parameter yields a new servicio whose account id is the default. If the id
            ' matches no service, Find returns Nothing and the first later read of cuenta_id
            ' raises an exception that the Catch shows as a message.
            Dim servicioSena As servicio = If(idServicioSena = "", New servicio, ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = idServicioSena)) 'funciona siempre con cta por defecto 0

#End Region 'SERVICIO DE AHORRO

            'facturas conciliadas de ventas
            Dim l_facturas_conciliadas = ld_sin_conciliados.FindAll(Function(x) x.conciliado).ToList

            Dim f_l_sin_conciliados As List(Of factura_linea)

            ' Collects clones of credit-side deposit lines with their account set to 0; they are
            ' merged with the journal lines only when the crosstabs are built.
            Dim ald_sin_conciliados_servicio As New List(Of libro_diario)
            Dim pf As New forma_pago
            pf.nombre = "SEÑAS TOMADAS"
            pf.cuenta_id = 0
            ' Adds a SEÑAS TOMADAS entry with account 0 to the shared payment method list for the
            ' rest of this call; the Finally block sets the whole list to Nothing.
            ClsEnumerados.Instancia.Formas_Pago.Add(pf)
            ' FindAll returns an empty list rather than Nothing, so this block always runs; with
            ' no reconciled lines the loop simply has no groups.
            If l_facturas_conciliadas IsNot Nothing Then
                'traer la factura_linea de los procesos conciliados
                Dim facturas_lineas_ventas = (From va In l_facturas_conciliadas Select va.proceso_id).Distinct.ToList
                f_l_sin_conciliados = factura_linea.FillListByProcesoIDS(facturas_lineas_ventas, ClsVariablesSesion.Instancia.getConn)
                ' Reconciled lines are grouped by process, and each group is matched against that
                ' process's invoice lines in lfl.
                For Each g In (From l1 In ld_sin_conciliados Where l1.conciliado Group By l1.proceso_id Into Group Select Group).ToList
                    Dim lfl = f_l_sin_conciliados.FindAll(Function(x) x.proceso_id = g.First.proceso_id)
                    If lfl IsNot Nothing AndAlso lfl.Count > 0 Then
                        ' Only lines on the deposit service account or a sales income account are
                        ' adjusted; other accounts in the group are left as loaded.
                        For Each ld_sin_conciliado_servicio In g.ToList.Where(Function(x) x.cuenta_id = servicioSena.cuenta_id Or cuentasIngresoVentas.Exists(Function(c) c.id = x.cuenta_id)).ToList
                            If ld_sin_conciliado_servicio.cuenta_id = servicioSena.cuenta_id Then
                                Dim fl = lfl.Find(Function(x) x.servicio_id = servicioSena.id)
                                Dim fln = g.ToList.Find(Function(x) cuentasIngresoVentas.Exists(Function(c) c.id = x.cuenta_id))
                                ' Moves the deposit line's taxes onto income. For example,
                                ' fl.v_montoIva 21 and v_montoSuntuario 0 turn a debe of 121 into
                                ' 100 and raise a positive income haber by 21.
                                If ld_sin_conciliado_servicio.debe > 0 And fl IsNot Nothing Then
                                    ld_sin_conciliado_servicio.debe += (fl.v_montoIva + fl.v_montoSuntuario) * -1
                                    If fln IsNot Nothing AndAlso fln.haber > 0 Then
                                        fln.haber += fl.v_montoIva + fl.v_montoSuntuario
                                    End If
                                End If
                                If ld_sin_conciliado_servicio.haber > 0 And fl IsNot Nothing Then

                                    ld_sin_conciliado_servicio.haber += fl.v_montoIva + fl.v_montoSuntuario


                                    'elimina de la lista de lineas para que no pueda tomar otro
                                    lfl.Remove(fl)

                                    ' The clone carries the tax-adjusted haber under account 0 and
                                    ' is kept only when the process also has an income line.
                                    Dim cli = ld_sin_conciliado_servicio.Clone
                                    cli.cuenta_id = 0
                                    If fln IsNot Nothing Then
                                        ald_sin_conciliados_servicio.Add(cli)
                                    End If
                                End If
                                ' VB evaluates And before Or, so this reads as (price and bonus
                                ' both positive) or (both negative), which is a discount; opposite
                                ' signs are handled as a surcharge in the ElseIf.
                                If fl IsNot Nothing AndAlso (fl.precio > 0 And fl.bonificacion > 0 Or fl.precio < 0 And fl.bonificacion < 0) Then

                                    ' Discount taxes are applied only when the process has a line
                                    ' on the discount account: they raise debe and lower haber of
                                    ' the deposit line.
                                    If g.ToList.Find(Function(x) x.cuenta_id = cuentaBonificacion_id) IsNot Nothing Then 'cuenta de haber
                                        If ld_sin_conciliado_servicio.debe > 0 Then
                                            ld_sin_conciliado_servicio.debe += (fl.v_iva_bonificacion + fl.v_suntuario_bonificacion)
                                        End If
                                        If ld_sin_conciliado_servicio.haber > 0 Then
                                            ld_sin_conciliado_servicio.haber += (fl.v_iva_bonificacion + fl.v_suntuario_bonificacion) * -1
                                        End If
                                    End If
                                ElseIf fl IsNot Nothing AndAlso (fl.precio > 0 And fl.bonificacion < 0 Or fl.precio < 0 And fl.bonificacion > 0) Then
                                    If g.ToList.Find(Function(x) x.cuenta_id = cuentaRecargo_id) IsNot Nothing Then
                                        If ld_sin_conciliado_servicio.debe > 0 Then
                                            ld_sin_conciliado_servicio.debe += (fl.v_iva_bonificacion + fl.v_suntuario_bonificacion) * -1
                                        End If
                                        If ld_sin_conciliado_servicio.haber > 0 Then
                                            ld_sin_conciliado_servicio.haber += fl.v_iva_bonificacion + fl.v_suntuario_bonificacion
                                        End If
                                    End If

                                End If

                            ElseIf cuentasIngresoVentas.Exists(Function(c) c.id = ld_sin_conciliado_servicio.cuenta_id) Then
                                ' Each income line takes the first remaining invoice line with a
                                ' stock product, and that product line's taxes are added back to
                                ' it.
                                Dim fl = lfl.Find(Function(x) x.producto_stk_id > 0)
                                If fl IsNot Nothing Then
                                    If ld_sin_conciliado_servicio.debe > 0 Then
                                        ld_sin_conciliado_servicio.debe += (fl.v_montoIva + fl.v_montoSuntuario) * -1
                                    End If

                                    If ld_sin_conciliado_servicio.haber > 0 Then
                                        ld_sin_conciliado_servicio.haber += fl.v_montoIva + fl.v_montoSuntuario
                                    End If

                                    'si tiene bonificacion disminuye lo que va al ingreso y al iva respectivamente
                                    If fl.precio > 0 And fl.bonificacion > 0 Or fl.precio < 0 And fl.bonificacion < 0 Then

                                        ' For a discount the bonus taxes raise the discount line's
                                        ' debe or lower its haber; the surcharge branch applies
                                        ' the same adjustment to the surcharge line.
                                        Dim fb = g.ToList.Find(Function(x) x.cuenta_id = cuentaBonificacion_id) 'cuenta de haber
                                        If fb IsNot Nothing Then
                                            If fb.debe > 0 Then
                                                fb.debe += fl.v_iva_bonificacion + fl.v_suntuario_bonificacion
                                            End If
                                            If fb.haber > 0 Then
                                                fb.haber += (fl.v_iva_bonificacion + fl.v_suntuario_bonificacion) * -1
                                            End If
                                        End If
                                    ElseIf fl.precio > 0 And fl.bonificacion < 0 Or fl.precio < 0 And fl.bonificacion > 0 Then
                                        Dim fr = g.ToList.Find(Function(x) x.cuenta_id = cuentaRecargo_id)
                                        If fr IsNot Nothing Then
                                            If fr.debe > 0 Then
                                                fr.debe += fl.v_iva_bonificacion + fl.v_suntuario_bonificacion
                                            End If
                                            If fr.haber > 0 Then
                                                fr.haber += (fl.v_iva_bonificacion + fl.v_suntuario_bonificacion) * -1
                                            End If
                                        End If
                                    End If
                                    ' Removing the product line makes the next income line in the
                                    ' group pair with the next product line. For example, two
                                    ' income lines and two product lines pair first with first and
                                    ' second with second, following list order.
                                    lfl.Remove(fl)
                                End If
                            End If
                        Next
                    End If
                Next


            End If
            ' Each category shows its full total, and the Teo boxes show the total minus its
            ' reconciled part, that is, the unreconciled share.
            Dim total_contado = l_ventas_contado.Sum(Function(x) x.v_ImporteAcreedor)
            txtFactContado.Value = Math.Round(total_contado, 2)
            Dim total_contado_conc = l_ventas_contado.FindAll(Function(x) x.conciliado).ToList.Sum(Function(x) x.v_ImporteAcreedor)
            Dim total_contado_teo = total_contado - total_contado_conc
            txtFactContTeo.Value = Math.Round(total_contado_teo, 2)
            Dim total_credito = l_ventas_credito.Sum(Function(x) x.v_ImporteAcreedor)
            txtFactCred.Value = Math.Round(total_credito, 2)
            Dim total_credito_conc = l_ventas_credito.FindAll(Function(x) x.conciliado).ToList.Sum(Function(x) x.v_ImporteAcreedor)
            Dim total_credito_teo = total_credito - total_credito_conc
            txtFactCredTeo.Value = Math.Round(total_credito_teo, 2)
            Dim total_nc = l_notas_credito.Sum(Function(x) x.v_ImporteAcreedor)
            txtFactNC.Value = Math.Round(total_nc, 2)
            Dim total_nc_conc = l_notas_credito.FindAll(Function(x) x.conciliado).ToList.Sum(Function(x) x.v_ImporteAcreedor)
            Dim total_nc_teo = total_nc - total_nc_conc
            txtFactNCTeo.Value = Math.Round(total_nc_teo, 2)
            Dim total_nd = l_notas_debito.Sum(Function(x) x.v_ImporteAcreedor)
            txtFactND.Value = Math.Round(total_nd, 2)
            Dim total_nd_conc = l_notas_debito.FindAll(Function(x) x.conciliado).ToList.Sum(Function(x) x.v_ImporteAcreedor)
            Dim total_nd_teo = total_nd - total_nd_conc
            txtFactNDTeo.Value = Math.Round(total_nd_teo, 2)

            ' The four totals are added as they are; any reduction from credit notes comes from
            ' the sign of their v_ImporteAcreedor values.
            Dim total_facturado = total_contado + total_credito + total_nc + total_nd
            txtFactTotal.Value = Math.Round(total_facturado, 2)
            Dim total_facturado_teo = total_contado_teo + total_credito_teo + total_nc_teo + total_nd_teo
            txtFactTotalTeo.Value = Math.Round(total_facturado_teo, 2)

#Region "CROSSTABS"
            ' Crosstab account string: every payment method account plus the deposit service
            ' account.
            Dim strcuentasHaberCtb = strcuentasDebe + "," + CStr(servicioSena.cuenta_id)

            Dim pf2 As New forma_pago
            pf2.nombre = "ANTICIPO DE CLIENTES"
            ' Names the deposit service account as ANTICIPO DE CLIENTES in the shared payment
            ' method list so it can be shown alongside real payment methods.
            pf2.cuenta_id = servicioSena.cuenta_id
            ClsEnumerados.Instancia.Formas_Pago.Add(pf2)

            ' Cash and credit-note crosstabs exclude account 0 and the deposit account, while the
            ' credit crosstab keeps only deposit account lines; the account-0 clones therefore
            ' never reach these three.
            CargarCrosstab(ctbFacCont, ld_sin_conciliados.Union(ald_sin_conciliados_servicio).ToList.FindAll(Function(x) x.cuenta_id <> 0 AndAlso x.cuenta_id <> servicioSena.cuenta_id).ToList, total_contado, l_facturas, "VENTA", strcuentasHaberCtb, False, procesosCliente)
            CargarCrosstab(ctbFacCred, ld_sin_conciliados.Union(ald_sin_conciliados_servicio).ToList.FindAll(Function(x) x.cuenta_id <> 0 AndAlso x.cuenta_id = servicioSena.cuenta_id).ToList, total_credito, l_facturas, "VENTA", strcuentasHaberCtb, True, procesosCliente)
            CargarCrosstab(ctbFacNC, ld_sin_conciliados.Union(ald_sin_conciliados_servicio).ToList.FindAll(Function(x) x.cuenta_id <> 0 AndAlso x.cuenta_id <> servicioSena.cuenta_id).ToList, total_nc, l_facturas, "NOTA DE CREDITO", strcuentasHaberCtb, Nothing, Nothing)
            ' Debit-note and total crosstabs keep only lines whose id or proceso_id is 0.
            CargarCrosstab(ctbFacND, ld_sin_conciliados.Union(ald_sin_conciliados_servicio).ToList.Union(ald_sin_conciliados_servicio).ToList.FindAll(Function(x) x.id = 0 OrElse x.proceso_id = 0).ToList, total_nd, l_facturas, "NOTA DE DEBITO", strcuentasHaberCtb, Nothing, Nothing)
            CargarCrosstab(ctbFacTotal, ld_sin_conciliados.Union(ald_sin_conciliados_servicio).ToList.Union(ald_sin_conciliados_servicio).ToList.FindAll(Function(x) x.id = 0 OrElse x.proceso_id = 0).ToList, total_facturado, l_facturas, "", strcuentasHaberCtb, Nothing, Nothing)
#End Region 'CROSSTABS

            Dim l_facturas_costos = (From l In ld_sin_conciliados Where cuentasCostos.Exists(Function(c) c.id = l.cuenta_id)).ToList
            ' Cost uses v_Importe on cost accounts, while billed totals use v_ImporteAcreedor.
            Dim costo_total = l_facturas_costos.Sum(Function(x) x.v_Importe)
            txtCosto.Value = Math.Round(costo_total, 2)

            'utilidad
            Dim utilidad = total_facturado - costo_total
            txtUtilidad.Value = Math.Round(utilidad, 2)
            ' The percentage is set only for a positive billed total, avoiding division by zero.
            ' For example, 1000 billed and 700 cost give utility 300 and "30 %".
            If total_facturado > 0 Then txtUtilPorc.Value = Math.Round(utilidad * 100 / total_facturado, 2) & " %"

#Region "BONIFICACIONES"
            'bonificaciones 
            Dim l_facturas_debe As New List(Of libro_diario)
            ' A nonzero id converts to True; with id 0 the list stays empty and bonif is 0.
            If cuentaBonificacion_id Then
                l_facturas_debe = (From l In ld_sin_conciliados Where l.cuenta_id = cuentaBonificacion_id Select l).ToList
            End If
            Dim bonif = l_facturas_debe.Sum(Function(x) x.v_Importe)


            'recargos 
            Dim l_facturas_haber As New List(Of libro_diario)
            If cuentaRecargo_id Then
                l_facturas_haber = (From l In ld_sin_conciliados Where l.cuenta_id = cuentaRecargo_id Select l).ToList
            End If
            ' Surcharges are summed with v_ImporteAcreedor, whereas discounts use v_Importe.
            Dim recargo = l_facturas_haber.Sum(Function(x) x.v_ImporteAcreedor)

            txtBonificacion.Value = Math.Round(bonif, 2)
            txtRecargo.Value = Math.Round(recargo, 2)
#End Region 'BONIFICACIONES

            Dim anticipos As Object

            'también tengo que identificar las nc anuladas con su devolucion
            Dim cd_nc = (From cd In l_cred_deb Join fl In facturas_linea On cd.factura_linea_id Equals fl.id Join f In l_ventas_contado On fl.factura_id Equals f.id Join ncl In notas_credito On cd.cred_deb_linea_id Equals ncl.id Join nc In l_notas_credito On ncl.factura_id Equals nc.id Select cd).ToList

            ' Declared as Object, so the addition is resolved at run time; CDec converts it when
            ' passed to the crosstab.
            Dim total_rec_contado As Object = l_ventas_contado.Sum(Function(x) x.v_Importe) + anticipos

            ' Deposit lines are matched to invoices through their own or their anulado process,
            ' the same rule as cash sales.
            Dim l_entregas = (From l In ld_sin_conciliados From f In l_facturas Where (l.proceso_id = f.proceso_id OrElse (f.anulado <> 0 AndAlso l.proceso_id = f.anulado)) And l.cuenta_id = servicioSena.cuenta_id Select l).ToList
            Dim total_entregas = l_entregas.Sum(Function(x) x.v_Importe)

            txtRecContado.Value = Math.Round(total_rec_contado, 2)
            txtRecEntrega.Value = Math.Round(total_entregas, 2)

            ' Collections are a separate journal query over the same period, seller and reconciled
            ' filter, restricted to the payment accounts in strcuentasHaber.
            Dim l_cd = libro_diario.FillListByCobranzas(desde, hasta, strcuentasHaber, vendedor_id, conciliados, False, Nothing)
            Dim total_cobranzas = l_cd.Sum(Function(x) x.v_Importe)
            Dim total_recibido As Object = total_rec_contado + total_entregas + total_cobranzas
            txtCobr.Value = Math.Round(total_cobranzas, 2)
            txtRecTotal.Value = Math.Round(total_recibido, 2)

            ' The cash-received crosstab excludes customer current-account processes, while the
            ' total-received crosstab includes all payment account lines.
            CargarCrosstab(ctbRecCont, ld_sin_conciliados.FindAll(Function(x) cuentasHaber.Exists(Function(c) c.id = x.cuenta_id) And Not procesosCliente.Contains(x.proceso_id)).ToList, CDec(total_rec_contado), l_facturas, "", strcuentasHaber, False, procesosCliente)
            CargarCrosstab(ctbRecEntr, ld_sin_conciliados.FindAll(Function(x) x.cuenta_id = servicioSena.cuenta_id).ToList, total_entregas, l_facturas, "", strcuentasHaber, True, procesosCliente)
            CargarCrosstab(ctbCobranzas, l_cd, total_cobranzas, Nothing, "", strcuentasHaber, Nothing, Nothing)
            CargarCrosstab(ctbRecTotal, ld_sin_conciliados.FindAll(Function(x) cuentasHaber.Exists(Function(c) c.id = x.cuenta_id)).ToList, CDec(total_recibido), l_facturas, "", strcuentasHaber, Nothing, Nothing)

            ' Still to collect is credit sales minus deposits taken.
            txtRecACobrar.Value = Math.Round(total_credito - total_entregas, 2)
        Catch ex As Exception
            ' Any failure shows only the message, leaving controls filled up to that point.
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and failure alike, so the entries added during this call, along with
            ' the rest of the list, are no longer reachable through the singleton.
            ClsEnumerados.Instancia.Formas_Pago = Nothing 'para los reportes sin ahorro
        End Try
    End Sub
#End Region 'FUNCIONES

End Class
